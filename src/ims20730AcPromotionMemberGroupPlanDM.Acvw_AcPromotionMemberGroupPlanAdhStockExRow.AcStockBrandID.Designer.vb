Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionMemberGroupPlanAdhStockExRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code is
        ''' on. To stop inside one, a breakpoint must be set in it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                ' The Try only turns a DBNull read into a StrongTypingException that names the
                ' column and table. The cast itself throws InvalidCastException because
                ' DBNull.Value cannot be converted to String. Callers that may meet an empty
                ' column should test it with the row's IsNull before reading. Every Try-wrapped
                ' getter in this row behaves the same way.
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockBrandIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events. The assignment throws if the column's own constraints
                ' reject the value, so a setter can fail even though it does no checking of its
                ' own.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Try 
                    ' Same DBNull handling as AcStockBrandID. An empty category code stored as ""
                    ' is returned as "" and does not throw.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'Acvw_AcPromotionMemberGroupPlanAdhSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockSizeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeID' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try 
                    ' The three user-defined group columns are independent of each other and of
                    ' the brand, category and group codes.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'Acvw_AcPromotionMemberGroupPlanAdhSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup2IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2ID' in table 'Acvw_AcPromotionMemberGroupPlanAdhSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup3IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3ID' in table 'Acvw_AcPromotionMemberGroupPlanAdhSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Try 
                    ' The unit-of-measure description is returned exactly as stored. An empty
                    ' string reads normally; only DBNull throws.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUOMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDesc' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Try 
                    ' Descriptions are stored alongside the codes and are not looked up from them.
                    ' Changing AcStockBrandID leaves AcStockBrandDesc as it was.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockBrandDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandDesc' in table 'Acvw_AcPromotionMemberGroupPlanAdhStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockCategoryDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'Acvw_AcPromotionMemberGroupPlanAdhS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupDesc' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockColorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorDesc' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    ' The user-defined group descriptions are separate columns from the matching
                    ' ID columns. Setting an ID here does not refresh its description.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'Acvw_AcPromotionMemberGroupPlanAdh"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'Acvw_AcPromotionMemberGroupPlanAdh"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'Acvw_AcPromotionMemberGroupPlanAdh"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyByLocation() As Integer
            Get
                ' This cast has no Try around it. A DBNull here escapes as a plain
                ' InvalidCastException instead of a StrongTypingException, so a handler that
                ' catches only StrongTypingException will miss it. The quantity, reset and enable
                ' getters below behave the same way.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.LimitedQtyByLocationColumn),Integer)
            End Get
            Set
                ' The Integer is stored as given. This setter adds no range check, so zero and
                ' negative limits are kept unchanged.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.LimitedQtyByLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyByMember() As Integer
            Get
                ' This limit is a separate column from LimitedQtyByLocation. Setting one never
                ' changes the other.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.LimitedQtyByMemberColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.LimitedQtyByMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResetQtyByLocation() As String
            Get
                ' The reset value is kept as text and returned exactly as stored, with no trimming
                ' or parsing.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.ResetQtyByLocationColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.ResetQtyByLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResetQtyByMember() As String
            Get
                ' The reset value is text, like ResetQtyByLocation. A DBNull here throws
                ' InvalidCastException, not StrongTypingException.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.ResetQtyByMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.ResetQtyByMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupLimitedQtyByLocation() As Integer
            Get
                ' The member-group limits are separate columns from LimitedQtyByLocation and
                ' LimitedQtyByMember. Writing one set leaves the other as it was.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupLimitedQtyByLocationColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupLimitedQtyByLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupLimitedQtyByMember() As Integer
            Get
                ' This is a separate column from MemberGroupLimitedQtyByLocation. A DBNull read
                ' throws InvalidCastException directly.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupLimitedQtyByMemberColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupLimitedQtyByMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupResetQtyByLocation() As String
            Get
                ' The member-group reset values are text, returned as stored without conversion.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupResetQtyByLocationColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupResetQtyByLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupResetQtyByMember() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupResetQtyByMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupResetQtyByMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupIsEnableLimitedQty() As String
            Get
                ' The enable setting is returned as raw text and is not converted to Boolean here.
                ' Any test on it compares strings, so case and surrounding spaces in the stored
                ' value matter.
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupIsEnableLimitedQtyColumn),String)
            End Get
            Set
                ' Any string is accepted here. Nothing restricts it to a fixed set of values.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupIsEnableLimitedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Try 
                    ' The article number is text, so leading zeros such as "00123" are kept as
                    ' stored.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockArticleNo' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCost() As Decimal
            Get
                Try 
                    ' Decimal keeps cost exact in base ten: three items costing 0.10 each sum to
                    ' exactly 0.30, which Double would not give. A DBNull cost throws
                    ' StrongTypingException, not a zero result.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCost' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the row as given. No rounding to a fixed number of
                ' places happens in this setter.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierPrice() As String
            Get
                Try 
                    ' SupplierPrice is typed as String even though StockCost is Decimal. It is
                    ' never parsed here, so any sort or comparison on it compares characters:
                    ' "10.00" orders before "9.50".
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.SupplierPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierPrice' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.SupplierPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierRemark() As String
            Get
                Try 
                    ' A remark that is present but blank is "" and reads normally. Only DBNull
                    ' makes this getter throw.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.SupplierRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierRemark' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.SupplierRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcPromotionMemberGroupPlanAdhStockIDNull() As Boolean
            ' IsNull reads the row's current value and returns True only for DBNull.
            Return Me.IsNull(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcPromotionMemberGroupPlanAdhStockIDNull()
            ' This stores Convert.DBNull rather than Nothing because DBNull is the value IsNull
            ' tests for. After this call IsAcPromotionMemberGroupPlanAdhStockIDNull returns True.
            Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcPromotionMemberGroupPlanIDNull() As Boolean
            ' This returns True only when the plan ID holds DBNull.
            ' SetAcPromotionMemberGroupPlanIDNull is the matching way to clear it.
            Return Me.IsNull(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcPromotionMemberGroupPlanIDNull()
            ' Clearing the plan ID stores DBNull, so IsAcPromotionMemberGroupPlanIDNull returns
            ' True afterwards.
            Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyIDNull() As Boolean
            ' This returns True only for DBNull. An empty string is not treated as null.
            Return Me.IsNull(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcCompanyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyIDNull()
            ' This writes DBNull through the indexer, which raises the same column events as any
            ' other assignment.
            Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockBarcodeNull() As Boolean
            ' IsNull is True only for DBNull. A barcode stored as an empty string "" reads as not
            ' null.
            Return Me.IsNull(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockBarcodeNull()
            ' Use this to make the barcode null. Assigning "" instead leaves IsStockBarcodeNull
            ' returning False.
            Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPOSPriceNull() As Boolean
            ' A cleared POSPrice is DBNull, not zero. This test is the only way here to tell an
            ' unset price from a price of 0.
            Return Me.IsNull(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.POSPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPOSPriceNull()
            ' Setting the price to DBNull differs from setting it to 0. IsPOSPriceNull returns
            ' True only after this call.
            Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.POSPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiscountTypeNull() As Boolean
            ' This returns True only when the discount type holds DBNull, not when it holds an
            ' empty value of its own type.
            Return Me.IsNull(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountTypeColumn)
        End Function
        
    End Class
    
End Class

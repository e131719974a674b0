Option Strict Off
Option Explicit On

Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcShopifyProductMRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVendor() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVendorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVendor' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVendorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcShopifyProductM.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcShopifyProductM.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcShopifyProductM.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcShopifyProductM.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantBarcode() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantBarcodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantBarcode' in table 'AcShopifyProductM' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantBarcodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantCompareAtPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantCompareAtPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantCompareAtPrice' in table 'AcShopifyProductM' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcShopifyProductM.ShopifyVariantCompareAtPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantCreatedAt() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantCreatedAtColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantCreatedAt' in table 'AcShopifyProductM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantCreatedAtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantFulfillmentService() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantFulfillmentServiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantFulfillmentService' in table 'AcShopifyProductM'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantFulfillmentServiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantGrams() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantGramsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantGrams' in table 'AcShopifyProductM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantGramsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantID() As Long
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantIDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantID' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableAcShopifyProductM.ShopifyVariantIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantImageID() As Long
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantImageIDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantImageID' in table 'AcShopifyProductM' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableAcShopifyProductM.ShopifyVariantImageIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantInventoryManagement() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryManagementColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantInventoryManagement' in table 'AcShopifyProduct" & _
                            "M' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryManagementColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantInventoryPolicy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryPolicyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantInventoryPolicy' in table 'AcShopifyProductM' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryPolicyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantInventoryQuantity() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryQuantityColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantInventoryQuantity' in table 'AcShopifyProductM' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryQuantityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantOldInventoryQuantity() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantOldInventoryQuantityColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantOldInventoryQuantity' in table 'AcShopifyProductM'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcShopifyProductM.ShopifyVariantOldInventoryQuantityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantInventoryQuantityAdjustment() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryQuantityAdjustmentColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantInventoryQuantityAdjustment' in table 'AcShopifyP" & _
                            "roductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcShopifyProductM.ShopifyVariantInventoryQuantityAdjustmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantMetafield() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantMetafieldColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantMetafield' in table 'AcShopifyProductM' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantMetafieldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantOption() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantOptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantOption' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantOptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantPosition() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantPositionColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantPosition' in table 'AcShopifyProductM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcShopifyProductM.ShopifyVariantPositionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantPrice' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcShopifyProductM.ShopifyVariantPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantRequiresShipping() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantRequiresShippingColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantRequiresShipping' in table 'AcShopifyProductM' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantRequiresShippingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantSKU() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantSKUColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantSKU' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantSKUColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantTaxable() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantTaxableColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantTaxable' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantTaxableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantTitle() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantTitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantTitle' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantTitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantUpdatedAt() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantUpdatedAtColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantUpdatedAt' in table 'AcShopifyProductM' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantUpdatedAtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantWeight() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantWeightColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantWeight' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcShopifyProductM.ShopifyVariantWeightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShopifyVariantWeightUnit() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.ShopifyVariantWeightUnitColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyVariantWeightUnit' in table 'AcShopifyProductM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.ShopifyVariantWeightUnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.AcStockIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.AcStockIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.AcStockUOMIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.AcStockUOMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsNewProductForShopify() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.IsNewProductForShopifyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNewProductForShopify' in table 'AcShopifyProductM' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.IsNewProductForShopifyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsStockBind() As String
            Get
                Try
                    Return CType(Me(Me.tableAcShopifyProductM.IsStockBindColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsStockBind' in table 'AcShopifyProductM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.IsStockBindColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsPendingDeleteFromShopify() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductM.IsPendingDeleteFromShopifyColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.IsPendingDeleteFromShopifyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsProposedNewVariantPrice() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductM.IsProposedNewVariantPriceColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.IsProposedNewVariantPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsProposedNewProductType() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductM.IsProposedNewProductTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.IsProposedNewProductTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsProposedNewVendor() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductM.IsProposedNewVendorColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcShopifyProductM.IsProposedNewVendorColumn) = value
            End Set
        End Property

    End Class

End Class

Partial Public Class ims21140AcStockTransitMDM
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcStockTransitMRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationIDTo() As String
            Get
                Return CType(Me(Me.tableAcStockTransitM.AcLocationIDToColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.AcLocationIDToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationIDTransit() As String
            Get
                Return CType(Me(Me.tableAcStockTransitM.AcLocationIDTransitColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.AcLocationIDTransitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcStockTransitM.DocumentDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcStockTransitM.DocumentDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentTotalCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockTransitM.DocumentTotalCostColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockTransitM.DocumentTotalCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockTransitM.DocumentTotalPriceColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockTransitM.DocumentTotalPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RefDocumentNo() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.RefDocumentNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.RefDocumentNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentRemark() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.DocumentRemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.DocumentRemarkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ExtraRemark1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ExtraRemark1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ExtraRemark2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ExtraRemark2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ExtraRemark3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ExtraRemark3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ExtraRemark4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ExtraRemark4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentNote() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.DocumentNoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.DocumentNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsCancel() As String
            Get
                Return CType(Me(Me.tableAcStockTransitM.IsCancelColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.IsCancelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromAddress1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromAddress2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromAddress3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromAddress3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromAddress3' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromAddress3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromAddress4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromAddress4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromAddress4' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromAddress4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromPhone1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromPhone1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromPhone1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromPhone1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromPhone2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromPhone2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromPhone2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromPhone2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromFax() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromFaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromFax' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromContact1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromContact1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromContact1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromContact1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromContact2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromContact2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromContact2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromContact2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipFromAttention() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipFromAttentionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipFromAttention' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipFromAttentionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToAddress3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToAddress3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress3' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToAddress3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToAddress4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToAddress4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress4' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToAddress4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToPhone1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToPhone1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToPhone1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToPhone1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToPhone2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToPhone2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToPhone2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToPhone2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToFax() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToFaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToFax' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToContact1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToContact1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToContact1' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToContact1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToContact2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToContact2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToContact2' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToContact2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ShipToAttention() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.ShipToAttentionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAttention' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.ShipToAttentionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcVehicleID() As String
            Get
                Return CType(Me(Me.tableAcStockTransitM.AcVehicleIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.AcVehicleIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcDriverID() As String
            Get
                Return CType(Me(Me.tableAcStockTransitM.AcDriverIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.AcDriverIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcStockTransitM.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcStockTransitM.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockTransitM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcStockTransitM.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcStockTransitM.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcStockTransitM.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationFromDesc() As String
            Get
                Return CType(Me(Me.tableAcStockTransitM.AcLocationFromDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockTransitM.AcLocationFromDescColumn) = value
            End Set
        End Property

    End Class
End Class

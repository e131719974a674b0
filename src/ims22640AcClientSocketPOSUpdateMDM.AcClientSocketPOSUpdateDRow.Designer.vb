Partial Public Class ims22640AcClientSocketPOSUpdateMDM
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcClientSocketPOSUpdateDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcClientSocketPOSUpdateD As AcClientSocketPOSUpdateDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductName' in table 'AcClientSocketPOSUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductVersionBefore() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductVersionBeforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductVersionBefore' in table 'AcClientSocketPOSUpdateD' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductVersionBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductUpgradeDateBefore() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductUpgradeDateBeforeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductUpgradeDateBefore' in table 'AcClientSocketPOSUpdateD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductUpgradeDateBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClientSocketVersionBefore() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketVersionBeforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientSocketVersionBefore' in table 'AcClientSocketPOSUpdateD"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketVersionBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductCoverExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductCoverExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductCoverExpiryDate' in table 'AcClientSocketPOSUpdateD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductCoverExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductSerialKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductSerialKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductSerialKey' in table 'AcClientSocketPOSUpdateD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductSerialKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductCoverSerialKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductCoverSerialKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductCoverSerialKey' in table 'AcClientSocketPOSUpdateD' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductCoverSerialKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsUploadProductInfoBeforeComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsUploadProductInfoBeforeCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsUploadProductInfoBeforeCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsReadyForDownloadFile() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForDownloadFileColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForDownloadFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadFileStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadFileStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadFileStartTime' in table 'AcClientSocketPOSUpdateD' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadFileStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadFileEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadFileEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadFileEndTime' in table 'AcClientSocketPOSUpdateD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadFileEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadedFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadedFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadedFileName' in table 'AcClientSocketPOSUpdateD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadedFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadFileProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadFileProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadFileProcessLog' in table 'AcClientSocketPOSUpdateD' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadFileProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsDownloadFileComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsDownloadFileCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsDownloadFileCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsReadyForPOSToUpdate() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForPOSToUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForPOSToUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property POSUpdateStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.POSUpdateStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSUpdateStartTime' in table 'AcClientSocketPOSUpdateD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.POSUpdateStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property POSUpdateEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.POSUpdateEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSUpdateEndTime' in table 'AcClientSocketPOSUpdateD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.POSUpdateEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property POSUpdateProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.POSUpdateProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSUpdateProcessLog' in table 'AcClientSocketPOSUpdateD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.POSUpdateProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsPOSUpdateComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsPOSUpdateCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsPOSUpdateCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsReadyForUploadProductInfoAfter() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForUploadProductInfoAfterColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForUploadProductInfoAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductVersionAfter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductVersionAfterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductVersionAfter' in table 'AcClientSocketPOSUpdateD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductVersionAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductUpgradeDateAfter() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProductUpgradeDateAfterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductUpgradeDateAfter' in table 'AcClientSocketPOSUpdateD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProductUpgradeDateAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsUploadProductInfoAfterComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsUploadProductInfoAfterCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsUploadProductInfoAfterCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsClientSocketRequiredToUpdate() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsClientSocketRequiredToUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsClientSocketRequiredToUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsReadyForDownloadClientSocketFile() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForDownloadClientSocketFileColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForDownloadClientSocketFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadClientSocketFileStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadClientSocketFileStartTime' in table 'AcClientSocketPOS"& _ 
                            "UpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadClientSocketFileEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadClientSocketFileEndTime' in table 'AcClientSocketPOSUpd"& _ 
                            "ateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadClientSocketFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadClientSocketFileName' in table 'AcClientSocketPOSUpdate"& _ 
                            "D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DownloadClientSocketFileProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadClientSocketFileProcessLog' in table 'AcClientSocketPO"& _ 
                            "SUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.DownloadClientSocketFileProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsDownloadClientSocketFileComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsDownloadClientSocketFileCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsDownloadClientSocketFileCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsReadyForClientSocketToUpdate() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForClientSocketToUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForClientSocketToUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClientSocketUpdateStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketUpdateStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientSocketUpdateStartTime' in table 'AcClientSocketPOSUpdateD"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketUpdateStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClientSocketUpdateEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketUpdateEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientSocketUpdateEndTime' in table 'AcClientSocketPOSUpdateD' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketUpdateEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ClientSocketVersionAfter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketVersionAfterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientSocketVersionAfter' in table 'AcClientSocketPOSUpdateD' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ClientSocketVersionAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsClientSocketUpdateComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsClientSocketUpdateCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsClientSocketUpdateCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsUpdateProcessComplete() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsUpdateProcessCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsUpdateProcessCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcClientSocketPOSUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcClientSocketPOSUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.CreateDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

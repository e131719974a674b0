Option Strict Off
Option Explicit On

Partial Public Class ims22640AcClientSocketPOSUpdateMDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcClientSocketPOSUpdateMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcClientSocketPOSUpdateMRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Event AcClientSocketPOSUpdateMRowDeleting As AcClientSocketPOSUpdateMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Event AcClientSocketPOSUpdateMRowDeleted As AcClientSocketPOSUpdateMRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Overloads Sub AddAcClientSocketPOSUpdateMRow(ByVal row As AcClientSocketPOSUpdateMRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Overloads Function AddAcClientSocketPOSUpdateMRow(ByVal AcClientSocketPOSUpdateMID As String, ByVal AcClientSocketPOSUpdateMDesc As String, ByVal AcCompanyID As String, ByVal DocumentDate As Date, ByVal IsActive As String, ByVal FTPPathTouchPOS As String, ByVal FTPPathTouchFNB As String, ByVal FTPPathClientSocket As String, ByVal FTPPathClientSocketX64 As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal POSVersion As String, ByVal UpdateSource As String) As AcClientSocketPOSUpdateMRow
            Dim rowAcClientSocketPOSUpdateMRow As AcClientSocketPOSUpdateMRow = CType(Me.NewRow, AcClientSocketPOSUpdateMRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketPOSUpdateMID, AcClientSocketPOSUpdateMDesc, AcCompanyID, DocumentDate, IsActive, FTPPathTouchPOS, FTPPathTouchFNB, FTPPathClientSocket, FTPPathClientSocketX64, CreateBy, CreateDate, EditBy, EditDate, Stamp, POSVersion, UpdateSource}
            rowAcClientSocketPOSUpdateMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcClientSocketPOSUpdateMRow)
            Return rowAcClientSocketPOSUpdateMRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Function FindByAcClientSocketPOSUpdateMID(ByVal AcClientSocketPOSUpdateMID As String) As AcClientSocketPOSUpdateMRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketPOSUpdateMID}), AcClientSocketPOSUpdateMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcClientSocketPOSUpdateMDataTable = CType(MyBase.Clone, AcClientSocketPOSUpdateMDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcClientSocketPOSUpdateMDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Friend Sub InitVars()
            Me.columnAcClientSocketPOSUpdateMID = MyBase.Columns("AcClientSocketPOSUpdateMID")
            Me.columnAcClientSocketPOSUpdateMDesc = MyBase.Columns("AcClientSocketPOSUpdateMDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnFTPPathTouchPOS = MyBase.Columns("FTPPathTouchPOS")
            Me.columnFTPPathTouchFNB = MyBase.Columns("FTPPathTouchFNB")
            Me.columnFTPPathClientSocket = MyBase.Columns("FTPPathClientSocket")
            Me.columnFTPPathClientSocketX64 = MyBase.Columns("FTPPathClientSocketX64")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnPOSVersion = MyBase.Columns("POSVersion")
            Me.columnUpdateSource = MyBase.Columns("UpdateSource")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Private Sub InitClass()
            Me.columnAcClientSocketPOSUpdateMID = New Global.System.Data.DataColumn("AcClientSocketPOSUpdateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketPOSUpdateMID)
            Me.columnAcClientSocketPOSUpdateMDesc = New Global.System.Data.DataColumn("AcClientSocketPOSUpdateMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketPOSUpdateMDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnFTPPathTouchPOS = New Global.System.Data.DataColumn("FTPPathTouchPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathTouchPOS)
            Me.columnFTPPathTouchFNB = New Global.System.Data.DataColumn("FTPPathTouchFNB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathTouchFNB)
            Me.columnFTPPathClientSocket = New Global.System.Data.DataColumn("FTPPathClientSocket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathClientSocket)
            Me.columnFTPPathClientSocketX64 = New Global.System.Data.DataColumn("FTPPathClientSocketX64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathClientSocketX64)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnPOSVersion = New Global.System.Data.DataColumn("POSVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSVersion)
            Me.columnUpdateSource = New Global.System.Data.DataColumn("UpdateSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateSource)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcClientSocketPOSUpdateM", New Global.System.Data.DataColumn() {Me.columnAcClientSocketPOSUpdateMID}, True))
            Me.columnAcClientSocketPOSUpdateMID.AllowDBNull = False
            Me.columnAcClientSocketPOSUpdateMID.Unique = True
            Me.columnAcClientSocketPOSUpdateMID.Caption = "POS Update ID"
            Me.columnAcClientSocketPOSUpdateMID.MaxLength = 20
            Me.columnAcClientSocketPOSUpdateMDesc.AllowDBNull = False
            Me.columnAcClientSocketPOSUpdateMDesc.Caption = "Description"
            Me.columnAcClientSocketPOSUpdateMDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = False
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = False
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnFTPPathTouchPOS.AllowDBNull = False
            Me.columnFTPPathTouchPOS.Caption = "FTP Path (TouchPOS)"
            Me.columnFTPPathTouchPOS.MaxLength = 500
            Me.columnFTPPathTouchFNB.AllowDBNull = False
            Me.columnFTPPathTouchFNB.Caption = "FTP Path (TouchFNB)"
            Me.columnFTPPathTouchFNB.MaxLength = 500
            Me.columnFTPPathClientSocket.AllowDBNull = False
            Me.columnFTPPathClientSocket.Caption = "FTP Path (Client Socket x86)"
            Me.columnFTPPathClientSocket.MaxLength = 500
            Me.columnFTPPathClientSocketX64.AllowDBNull = False
            Me.columnFTPPathClientSocketX64.Caption = "FTP Path (Client Socket x64)"
            Me.columnFTPPathClientSocketX64.MaxLength = 500
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = False
            Me.columnPOSVersion.AllowDBNull = False
            Me.columnPOSVersion.MaxLength = 10
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Function NewAcClientSocketPOSUpdateMRow() As AcClientSocketPOSUpdateMRow
            Return CType(Me.NewRow, AcClientSocketPOSUpdateMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcClientSocketPOSUpdateMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcClientSocketPOSUpdateMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcClientSocketPOSUpdateMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcClientSocketPOSUpdateMRowChanged(Me, New AcClientSocketPOSUpdateMRowChangeEvent(CType(e.Row, AcClientSocketPOSUpdateMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcClientSocketPOSUpdateMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcClientSocketPOSUpdateMRowChanging(Me, New AcClientSocketPOSUpdateMRowChangeEvent(CType(e.Row, AcClientSocketPOSUpdateMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcClientSocketPOSUpdateMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcClientSocketPOSUpdateMRowDeleted(Me, New AcClientSocketPOSUpdateMRowChangeEvent(CType(e.Row, AcClientSocketPOSUpdateMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcClientSocketPOSUpdateMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcClientSocketPOSUpdateMRowDeleting(Me, New AcClientSocketPOSUpdateMRowChangeEvent(CType(e.Row, AcClientSocketPOSUpdateMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Sub RemoveAcClientSocketPOSUpdateMRow(ByVal row As AcClientSocketPOSUpdateMRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22640AcClientSocketPOSUpdateMDM = New ims22640AcClientSocketPOSUpdateMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcClientSocketPOSUpdateMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class AcClientSocketPOSUpdateDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcClientSocketPOSUpdateDRow)

        Private columnAcClientSocketPOSUpdateDID As Global.System.Data.DataColumn

        Private columnAcClientSocketPOSUpdateMID As Global.System.Data.DataColumn

        Private columnItemNo As Global.System.Data.DataColumn

        Private columnItemDisplaySeq As Global.System.Data.DataColumn

        Private columnAcClientSocketID As Global.System.Data.DataColumn

        Private columnAcCompanyID As Global.System.Data.DataColumn

        Private columnAcLocationID As Global.System.Data.DataColumn

        Private columnTerminalID As Global.System.Data.DataColumn

        Private columnProcessStage As Global.System.Data.DataColumn

        Private columnProcessLog As Global.System.Data.DataColumn

        Private columnIsRequestUpdate As Global.System.Data.DataColumn

        Private columnIsUpdateProcessInitiated As Global.System.Data.DataColumn

        Private columnIsReadyForUploadProductInfoBefore As Global.System.Data.DataColumn

        Private columnProductName As Global.System.Data.DataColumn

        Private columnProductVersionBefore As Global.System.Data.DataColumn

        Private columnProductUpgradeDateBefore As Global.System.Data.DataColumn

        Private columnClientSocketVersionBefore As Global.System.Data.DataColumn

        Private columnProductCoverExpiryDate As Global.System.Data.DataColumn

        Private columnProductSerialKey As Global.System.Data.DataColumn

        Private columnProductCoverSerialKey As Global.System.Data.DataColumn

        Private columnIsUploadProductInfoBeforeComplete As Global.System.Data.DataColumn

        Private columnIsReadyForDownloadFile As Global.System.Data.DataColumn

        Private columnDownloadFileStartTime As Global.System.Data.DataColumn

        Private columnDownloadFileEndTime As Global.System.Data.DataColumn

        Private columnDownloadedFileName As Global.System.Data.DataColumn

        Private columnDownloadFileProcessLog As Global.System.Data.DataColumn

        Private columnIsDownloadFileComplete As Global.System.Data.DataColumn

        Private columnIsReadyForPOSToUpdate As Global.System.Data.DataColumn

        Private columnPOSUpdateStartTime As Global.System.Data.DataColumn

        Private columnPOSUpdateEndTime As Global.System.Data.DataColumn

        Private columnPOSUpdateProcessLog As Global.System.Data.DataColumn

        Private columnIsPOSUpdateComplete As Global.System.Data.DataColumn

        Private columnIsReadyForUploadProductInfoAfter As Global.System.Data.DataColumn

        Private columnProductVersionAfter As Global.System.Data.DataColumn

        Private columnProductUpgradeDateAfter As Global.System.Data.DataColumn

        Private columnIsUploadProductInfoAfterComplete As Global.System.Data.DataColumn

        Private columnIsClientSocketRequiredToUpdate As Global.System.Data.DataColumn

        Private columnIsReadyForDownloadClientSocketFile As Global.System.Data.DataColumn

        Private columnDownloadClientSocketFileStartTime As Global.System.Data.DataColumn

        Private columnDownloadClientSocketFileEndTime As Global.System.Data.DataColumn

        Private columnDownloadClientSocketFileName As Global.System.Data.DataColumn

        Private columnDownloadClientSocketFileProcessLog As Global.System.Data.DataColumn

        Private columnIsDownloadClientSocketFileComplete As Global.System.Data.DataColumn

        Private columnIsReadyForClientSocketToUpdate As Global.System.Data.DataColumn

        Private columnClientSocketUpdateStartTime As Global.System.Data.DataColumn

        Private columnClientSocketUpdateEndTime As Global.System.Data.DataColumn

        Private columnClientSocketVersionAfter As Global.System.Data.DataColumn

        Private columnIsClientSocketUpdateComplete As Global.System.Data.DataColumn

        Private columnIsUpdateProcessComplete As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcClientSocketPOSUpdateD"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public ReadOnly Property AcClientSocketPOSUpdateDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcClientSocketPOSUpdateDID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>
        Public ReadOnly Property AcClientSocketPOSUpdateMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcClientSocketPOSUpdateMID
            End Get
        End Property

    End Class

End Class

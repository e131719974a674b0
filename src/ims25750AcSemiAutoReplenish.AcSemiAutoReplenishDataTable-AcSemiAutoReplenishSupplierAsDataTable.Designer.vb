Option Strict Off
Option Explicit On

Partial Public Class ims25750AcSemiAutoReplenish
    Inherits Global.System.Data.DataSet

    Partial Public Class AcSemiAutoReplenishDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSemiAutoReplenishRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddAcSemiAutoReplenishRow(ByVal row As AcSemiAutoReplenishRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddAcSemiAutoReplenishRow(ByVal AcSemiAutoReplenishID As String, ByVal AcCompanyID As String, ByVal DocumentType As String, ByVal DocumentPrefix As String, ByVal ReorderType As String, ByVal AdviseType As String, ByVal IncludedPO As String, ByVal POType As String, ByVal IncludedPOR As String, ByVal PORType As String, ByVal IncludedPOA As String, ByVal POAType As String, ByVal IncludedSO As String, ByVal SOType As String, ByVal IsOrderToMaximumQuantity As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcDocumentAsID As String) As AcSemiAutoReplenishRow
            Dim rowAcSemiAutoReplenishRow As AcSemiAutoReplenishRow = CType(Me.NewRow, AcSemiAutoReplenishRow)
            Dim columnValuesArray() As Object = New Object() {AcSemiAutoReplenishID, AcCompanyID, DocumentType, DocumentPrefix, ReorderType, AdviseType, IncludedPO, POType, IncludedPOR, PORType, IncludedPOA, POAType, IncludedSO, SOType, IsOrderToMaximumQuantity, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcDocumentAsID}
            rowAcSemiAutoReplenishRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSemiAutoReplenishRow)
            Return rowAcSemiAutoReplenishRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByAcSemiAutoReplenishID(ByVal AcSemiAutoReplenishID As String) As AcSemiAutoReplenishRow
            Return CType(Me.Rows.Find(New Object() {AcSemiAutoReplenishID}), AcSemiAutoReplenishRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSemiAutoReplenishDataTable = CType(MyBase.Clone, AcSemiAutoReplenishDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSemiAutoReplenishDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnAcSemiAutoReplenishID = MyBase.Columns("AcSemiAutoReplenishID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnDocumentPrefix = MyBase.Columns("DocumentPrefix")
            Me.columnReorderType = MyBase.Columns("ReorderType")
            Me.columnAdviseType = MyBase.Columns("AdviseType")
            Me.columnIncludedPO = MyBase.Columns("IncludedPO")
            Me.columnPOType = MyBase.Columns("POType")
            Me.columnIncludedPOR = MyBase.Columns("IncludedPOR")
            Me.columnPORType = MyBase.Columns("PORType")
            Me.columnIncludedPOA = MyBase.Columns("IncludedPOA")
            Me.columnPOAType = MyBase.Columns("POAType")
            Me.columnIncludedSO = MyBase.Columns("IncludedSO")
            Me.columnSOType = MyBase.Columns("SOType")
            Me.columnIsOrderToMaximumQuantity = MyBase.Columns("IsOrderToMaximumQuantity")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcDocumentAsID = MyBase.Columns("AcDocumentAsID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnAcSemiAutoReplenishID = New Global.System.Data.DataColumn("AcSemiAutoReplenishID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSemiAutoReplenishID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnDocumentType = New Global.System.Data.DataColumn("DocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentType)
            Me.columnDocumentPrefix = New Global.System.Data.DataColumn("DocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentPrefix)
            Me.columnReorderType = New Global.System.Data.DataColumn("ReorderType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderType)
            Me.columnAdviseType = New Global.System.Data.DataColumn("AdviseType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdviseType)
            Me.columnIncludedPO = New Global.System.Data.DataColumn("IncludedPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludedPO)
            Me.columnPOType = New Global.System.Data.DataColumn("POType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOType)
            Me.columnIncludedPOR = New Global.System.Data.DataColumn("IncludedPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludedPOR)
            Me.columnPORType = New Global.System.Data.DataColumn("PORType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORType)
            Me.columnIncludedPOA = New Global.System.Data.DataColumn("IncludedPOA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludedPOA)
            Me.columnPOAType = New Global.System.Data.DataColumn("POAType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOAType)
            Me.columnIncludedSO = New Global.System.Data.DataColumn("IncludedSO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludedSO)
            Me.columnSOType = New Global.System.Data.DataColumn("SOType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOType)
            Me.columnIsOrderToMaximumQuantity = New Global.System.Data.DataColumn("IsOrderToMaximumQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOrderToMaximumQuantity)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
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
            Me.columnAcDocumentAsID = New Global.System.Data.DataColumn("AcDocumentAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDocumentAsID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcSemiAutoReplenishID}, True))
            Me.columnAcSemiAutoReplenishID.AllowDBNull = False
            Me.columnAcSemiAutoReplenishID.Unique = True
            Me.columnAcSemiAutoReplenishID.Caption = "Auto Replenish Setup ID"
            Me.columnAcSemiAutoReplenishID.MaxLength = 40
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnDocumentType.AllowDBNull = False
            Me.columnDocumentType.Caption = "Document Type"
            Me.columnDocumentType.MaxLength = 20
            Me.columnDocumentPrefix.AllowDBNull = False
            Me.columnDocumentPrefix.Caption = "Document Prefix"
            Me.columnDocumentPrefix.MaxLength = 10
            Me.columnReorderType.AllowDBNull = False
            Me.columnReorderType.Caption = "Reorder Type"
            Me.columnReorderType.MaxLength = 30
            Me.columnAdviseType.Caption = "Advise Type"
            Me.columnAdviseType.MaxLength = 30
            Me.columnIncludedPO.AllowDBNull = False
            Me.columnIncludedPO.Caption = "Included PO"
            Me.columnPOType.AllowDBNull = False
            Me.columnPOType.MaxLength = 20
            Me.columnIncludedPOR.AllowDBNull = False
            Me.columnPORType.AllowDBNull = False
            Me.columnPORType.MaxLength = 20
            Me.columnIncludedPOA.AllowDBNull = False
            Me.columnPOAType.AllowDBNull = False
            Me.columnPOAType.MaxLength = 20
            Me.columnIncludedSO.AllowDBNull = False
            Me.columnSOType.AllowDBNull = False
            Me.columnSOType.MaxLength = 20
            Me.columnIsOrderToMaximumQuantity.AllowDBNull = False
            Me.columnIsOrderToMaximumQuantity.Caption = "Is Order To Maximum Quantity"
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.Caption = "Active"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = False
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = False
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = False
            Me.columnAcDocumentAsID.MaxLength = 40
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewAcSemiAutoReplenishRow() As AcSemiAutoReplenishRow
            Return CType(Me.NewRow, AcSemiAutoReplenishRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSemiAutoReplenishRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSemiAutoReplenishRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSemiAutoReplenishRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSemiAutoReplenishRowChanged(Me, New AcSemiAutoReplenishRowChangeEvent(CType(e.Row, AcSemiAutoReplenishRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSemiAutoReplenishRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSemiAutoReplenishRowChanging(Me, New AcSemiAutoReplenishRowChangeEvent(CType(e.Row, AcSemiAutoReplenishRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSemiAutoReplenishRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSemiAutoReplenishRowDeleted(Me, New AcSemiAutoReplenishRowChangeEvent(CType(e.Row, AcSemiAutoReplenishRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSemiAutoReplenishRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSemiAutoReplenishRowDeleting(Me, New AcSemiAutoReplenishRowChangeEvent(CType(e.Row, AcSemiAutoReplenishRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveAcSemiAutoReplenishRow(ByVal row As AcSemiAutoReplenishRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25750AcSemiAutoReplenish = New ims25750AcSemiAutoReplenish()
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
            attribute2.FixedValue = "AcSemiAutoReplenishDataTable"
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

                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))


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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AcSemiAutoReplenishSupplierAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSemiAutoReplenishSupplierAsRow)

        Private columnAcSemiAutoReplenishSupplierAsID As Global.System.Data.DataColumn

        Private columnAcSemiAutoReplenishID As Global.System.Data.DataColumn

        Private columnAcSupplierID As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        Private columnAcSupplierName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcSemiAutoReplenishSupplierAs"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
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

    End Class

End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20771AcPromotionPwpSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionPwpPlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionPwpPlanSchPromoMBatchRow)
        
        Private columnAcPromotionPwpPlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanSchPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanSchPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnBatchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnBatchConfirmDate As Global.System.Data.DataColumn
        
        Private columnBatchConfirmBy As Global.System.Data.DataColumn
        
        Private columnBatchIsCanceled As Global.System.Data.DataColumn
        
        Private columnBatchCancelDate As Global.System.Data.DataColumn
        
        Private columnBatchCancelBy As Global.System.Data.DataColumn
        
        Private columnIsApplyToAllMemberGroup As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionPwpPlanSchPromoMBatchRowChanging As AcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionPwpPlanSchPromoMBatchRowChanged As AcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionPwpPlanSchPromoMBatchRowDeleting As AcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionPwpPlanSchPromoMBatchRowDeleted As AcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionPwpPlanSchPromoMBatchRow(ByVal row As AcPromotionPwpPlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionPwpPlanSchPromoMBatchRow( _
                    ByVal AcPromotionPwpPlanSchPromoMBatchID As String,  _
                    ByVal AcPromotionPwpPlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionPwpPlanSchPromoMBatchDesc As String,  _
                    ByVal AcPromotionPwpPlanID As String,  _
                    ByVal AcPromotionPwpPlanSchPromoMID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal BatchIsConfirmed As String,  _
                    ByVal BatchConfirmDate As Date,  _
                    ByVal BatchConfirmBy As String,  _
                    ByVal BatchIsCanceled As String,  _
                    ByVal BatchCancelDate As Date,  _
                    ByVal BatchCancelBy As String,  _
                    ByVal IsApplyToAllMemberGroup As String) As AcPromotionPwpPlanSchPromoMBatchRow
            Dim rowAcPromotionPwpPlanSchPromoMBatchRow As AcPromotionPwpPlanSchPromoMBatchRow = CType(Me.NewRow,AcPromotionPwpPlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionPwpPlanSchPromoMBatchID, AcPromotionPwpPlanSchPromoMBatchRefNo, AcPromotionPwpPlanSchPromoMBatchDesc, AcPromotionPwpPlanID, AcPromotionPwpPlanSchPromoMID, CreateBy, CreateDate, EditBy, EditDate, Stamp, BatchIsConfirmed, BatchConfirmDate, BatchConfirmBy, BatchIsCanceled, BatchCancelDate, BatchCancelBy, IsApplyToAllMemberGroup}
            rowAcPromotionPwpPlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionPwpPlanSchPromoMBatchRow)
            Return rowAcPromotionPwpPlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionPwpPlanSchPromoMBatchID(ByVal AcPromotionPwpPlanSchPromoMBatchID As String) As AcPromotionPwpPlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionPwpPlanSchPromoMBatchID}),AcPromotionPwpPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionPwpPlanSchPromoMBatchDataTable = CType(MyBase.Clone,AcPromotionPwpPlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionPwpPlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionPwpPlanSchPromoMBatchID = MyBase.Columns("AcPromotionPwpPlanSchPromoMBatchID")
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionPwpPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionPwpPlanSchPromoMBatchDesc")
            Me.columnAcPromotionPwpPlanID = MyBase.Columns("AcPromotionPwpPlanID")
            Me.columnAcPromotionPwpPlanSchPromoMID = MyBase.Columns("AcPromotionPwpPlanSchPromoMID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnBatchIsConfirmed = MyBase.Columns("BatchIsConfirmed")
            Me.columnBatchConfirmDate = MyBase.Columns("BatchConfirmDate")
            Me.columnBatchConfirmBy = MyBase.Columns("BatchConfirmBy")
            Me.columnBatchIsCanceled = MyBase.Columns("BatchIsCanceled")
            Me.columnBatchCancelDate = MyBase.Columns("BatchCancelDate")
            Me.columnBatchCancelBy = MyBase.Columns("BatchCancelBy")
            Me.columnIsApplyToAllMemberGroup = MyBase.Columns("IsApplyToAllMemberGroup")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionPwpPlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchID)
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo)
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchDesc)
            Me.columnAcPromotionPwpPlanID = New Global.System.Data.DataColumn("AcPromotionPwpPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanID)
            Me.columnAcPromotionPwpPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMID)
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
            Me.columnBatchIsConfirmed = New Global.System.Data.DataColumn("BatchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsConfirmed)
            Me.columnBatchConfirmDate = New Global.System.Data.DataColumn("BatchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmDate)
            Me.columnBatchConfirmBy = New Global.System.Data.DataColumn("BatchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmBy)
            Me.columnBatchIsCanceled = New Global.System.Data.DataColumn("BatchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsCanceled)
            Me.columnBatchCancelDate = New Global.System.Data.DataColumn("BatchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelDate)
            Me.columnBatchCancelBy = New Global.System.Data.DataColumn("BatchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelBy)
            Me.columnIsApplyToAllMemberGroup = New Global.System.Data.DataColumn("IsApplyToAllMemberGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsApplyToAllMemberGroup)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionPwpPlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionPwpPlanSchPromoMBatchID}, true))
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionPwpPlanID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanID.MaxLength = 40
            Me.columnAcPromotionPwpPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMID.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnBatchIsConfirmed.AllowDBNull = false
            Me.columnBatchIsConfirmed.MaxLength = 1
            Me.columnBatchConfirmBy.MaxLength = 20
            Me.columnBatchIsCanceled.AllowDBNull = false
            Me.columnBatchIsCanceled.MaxLength = 1
            Me.columnBatchCancelBy.MaxLength = 20
            Me.columnIsApplyToAllMemberGroup.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionPwpPlanSchPromoMBatchRow() As AcPromotionPwpPlanSchPromoMBatchRow
            Return CType(Me.NewRow,AcPromotionPwpPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionPwpPlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionPwpPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionPwpPlanSchPromoMBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionPwpPlanSchPromoMBatchRowChanged(Me, New AcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionPwpPlanSchPromoMBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionPwpPlanSchPromoMBatchRowChanging(Me, New AcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionPwpPlanSchPromoMBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionPwpPlanSchPromoMBatchRowDeleted(Me, New AcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPromotionPwpPlanSchPromoMBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPromotionPwpPlanSchPromoMBatchRowDeleting(Me, New AcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionPwpPlanSchPromoMBatchRow(ByVal row As AcPromotionPwpPlanSchPromoMBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20771AcPromotionPwpSchStockWizardDM = New ims20771AcPromotionPwpSchStockWizardDM()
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
            attribute2.FixedValue = "AcPromotionPwpPlanSchPromoMBatchDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class

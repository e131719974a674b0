Partial Public Class ims20720AcPromotionCashRebatePlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionCashRebatePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionCashRebatePlanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionCashRebatePlanRow(ByVal row As AcPromotionCashRebatePlanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionCashRebatePlanRow( _
                    ByVal AcPromotionCashRebatePlanID As String,  _
                    ByVal AcPromotionCashRebatePlanRefNo As String,  _
                    ByVal AcPromotionCashRebatePlanDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal PlanStartDate As Date,  _
                    ByVal PlanEndDate As Date,  _
                    ByVal CreateDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsPOSCanDownload As String,  _
                    ByVal IsMemberOnly As String,  _
                    ByVal AcCompanyName As String) As AcPromotionCashRebatePlanRow
            Dim rowAcPromotionCashRebatePlanRow As AcPromotionCashRebatePlanRow = CType(Me.NewRow,AcPromotionCashRebatePlanRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionCashRebatePlanID, AcPromotionCashRebatePlanRefNo, AcPromotionCashRebatePlanDesc, AcCompanyID, PlanStartDate, PlanEndDate, CreateDate, CreateBy, EditDate, EditBy, Stamp, IsPOSCanDownload, IsMemberOnly, AcCompanyName}
            rowAcPromotionCashRebatePlanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionCashRebatePlanRow)
            Return rowAcPromotionCashRebatePlanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionCashRebatePlanID(ByVal AcPromotionCashRebatePlanID As String) As AcPromotionCashRebatePlanRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionCashRebatePlanID}),AcPromotionCashRebatePlanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionCashRebatePlanDataTable = CType(MyBase.Clone,AcPromotionCashRebatePlanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionCashRebatePlanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionCashRebatePlanID = MyBase.Columns("AcPromotionCashRebatePlanID")
            Me.columnAcPromotionCashRebatePlanRefNo = MyBase.Columns("AcPromotionCashRebatePlanRefNo")
            Me.columnAcPromotionCashRebatePlanDesc = MyBase.Columns("AcPromotionCashRebatePlanDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnPlanStartDate = MyBase.Columns("PlanStartDate")
            Me.columnPlanEndDate = MyBase.Columns("PlanEndDate")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsPOSCanDownload = MyBase.Columns("IsPOSCanDownload")
            Me.columnIsMemberOnly = MyBase.Columns("IsMemberOnly")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionCashRebatePlanID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanID)
            Me.columnAcPromotionCashRebatePlanRefNo = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanRefNo)
            Me.columnAcPromotionCashRebatePlanDesc = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnPlanStartDate = New Global.System.Data.DataColumn("PlanStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanStartDate)
            Me.columnPlanEndDate = New Global.System.Data.DataColumn("PlanEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanEndDate)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnIsPOSCanDownload = New Global.System.Data.DataColumn("IsPOSCanDownload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPOSCanDownload)
            Me.columnIsMemberOnly = New Global.System.Data.DataColumn("IsMemberOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMemberOnly)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionCashRebatePlan", New Global.System.Data.DataColumn() {Me.columnAcPromotionCashRebatePlanID}, true))
            Me.columnAcPromotionCashRebatePlanID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanID.Unique = true
            Me.columnAcPromotionCashRebatePlanID.Caption = "Record ID"
            Me.columnAcPromotionCashRebatePlanID.MaxLength = 40
            Me.columnAcPromotionCashRebatePlanRefNo.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanRefNo.Caption = "Document Number"
            Me.columnAcPromotionCashRebatePlanRefNo.MaxLength = 20
            Me.columnAcPromotionCashRebatePlanDesc.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanDesc.Caption = "Description"
            Me.columnAcPromotionCashRebatePlanDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnPlanStartDate.AllowDBNull = false
            Me.columnPlanStartDate.Caption = "Plan Effective Date"
            Me.columnPlanEndDate.AllowDBNull = false
            Me.columnPlanEndDate.Caption = "Plan Invalid Date"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnIsPOSCanDownload.AllowDBNull = false
            Me.columnIsPOSCanDownload.Caption = "Upload To POS"
            Me.columnIsPOSCanDownload.MaxLength = 1
            Me.columnIsMemberOnly.AllowDBNull = false
            Me.columnIsMemberOnly.Caption = "Applicable to Member only"
            Me.columnIsMemberOnly.MaxLength = 1
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionCashRebatePlanRow() As AcPromotionCashRebatePlanRow
            Return CType(Me.NewRow,AcPromotionCashRebatePlanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionCashRebatePlanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionCashRebatePlanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcPromotionCashRebatePlanRowChanged(Me, New AcPromotionCashRebatePlanRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcPromotionCashRebatePlanRowChanging(Me, New AcPromotionCashRebatePlanRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcPromotionCashRebatePlanRowDeleted(Me, New AcPromotionCashRebatePlanRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcPromotionCashRebatePlanRowDeleting(Me, New AcPromotionCashRebatePlanRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionCashRebatePlanRow(ByVal row As AcPromotionCashRebatePlanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20720AcPromotionCashRebatePlanDM = New ims20720AcPromotionCashRebatePlanDM()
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
            attribute2.FixedValue = "AcPromotionCashRebatePlanDataTable"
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionCashRebatePlanLocationAsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPromotionCashRebatePlanLocationAs As AcPromotionCashRebatePlanLocationAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPromotionCashRebatePlanLocationAs = CType(Me.Table,AcPromotionCashRebatePlanLocationAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanLocationAsID() As String
            Get
                Return CType(Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcPromotionCashRebatePlanLocationAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcPromotionCashRebatePlanLocationAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcPromotionCashRebatePlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcPromotionCashRebatePlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanLocationAs.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPlanActive() As String
            Get
                Return CType(Me(Me.tableAcPromotionCashRebatePlanLocationAs.IsPlanActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanLocationAs.IsPlanActiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

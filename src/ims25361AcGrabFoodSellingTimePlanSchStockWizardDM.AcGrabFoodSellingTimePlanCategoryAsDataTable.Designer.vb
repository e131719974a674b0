Option Strict Off
Option Explicit On

Partial Public Class ims25361AcGrabFoodSellingTimePlanSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabFoodSellingTimePlanCategoryAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGrabFoodSellingTimePlanCategoryAsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As AcGrabFoodSellingTimePlanCategoryAsRow
            Get
                Return CType(Me.Rows(index),AcGrabFoodSellingTimePlanCategoryAsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGrabFoodSellingTimePlanCategoryAsRow(ByVal row As AcGrabFoodSellingTimePlanCategoryAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGrabFoodSellingTimePlanCategoryAsRow( _
                    ByVal AcGrabFoodSellingTimePlanCategoryAsID As String,  _
                    ByVal AcGrabFoodSellingTimePlanSchMID As String,  _
                    ByVal AcGrabFoodCategoryID As String,  _
                    ByVal IsActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcGrabFoodCategoryName As String) As AcGrabFoodSellingTimePlanCategoryAsRow
            Dim rowAcGrabFoodSellingTimePlanCategoryAsRow As AcGrabFoodSellingTimePlanCategoryAsRow = CType(Me.NewRow,AcGrabFoodSellingTimePlanCategoryAsRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabFoodSellingTimePlanCategoryAsID, AcGrabFoodSellingTimePlanSchMID, AcGrabFoodCategoryID, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcGrabFoodCategoryName}
            rowAcGrabFoodSellingTimePlanCategoryAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabFoodSellingTimePlanCategoryAsRow)
            Return rowAcGrabFoodSellingTimePlanCategoryAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGrabFoodSellingTimePlanCategoryAsID(ByVal AcGrabFoodSellingTimePlanCategoryAsID As String) As AcGrabFoodSellingTimePlanCategoryAsRow
            Return CType(Me.Rows.Find(New Object() {AcGrabFoodSellingTimePlanCategoryAsID}),AcGrabFoodSellingTimePlanCategoryAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabFoodSellingTimePlanCategoryAsDataTable = CType(MyBase.Clone,AcGrabFoodSellingTimePlanCategoryAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabFoodSellingTimePlanCategoryAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID = MyBase.Columns("AcGrabFoodSellingTimePlanCategoryAsID")
            Me.columnAcGrabFoodSellingTimePlanSchMID = MyBase.Columns("AcGrabFoodSellingTimePlanSchMID")
            Me.columnAcGrabFoodCategoryID = MyBase.Columns("AcGrabFoodCategoryID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcGrabFoodCategoryName = MyBase.Columns("AcGrabFoodCategoryName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanCategoryAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanCategoryAsID)
            Me.columnAcGrabFoodSellingTimePlanSchMID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanSchMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanSchMID)
            Me.columnAcGrabFoodCategoryID = New Global.System.Data.DataColumn("AcGrabFoodCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodCategoryID)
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
            Me.columnAcGrabFoodCategoryName = New Global.System.Data.DataColumn("AcGrabFoodCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodCategoryName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGrabFoodSellingTimePlanCategoryAsID}, true))
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.Unique = true
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.Caption = "Record ID"
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.MaxLength = 40
            Me.columnAcGrabFoodSellingTimePlanSchMID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanSchMID.Caption = "Schedule Record ID"
            Me.columnAcGrabFoodSellingTimePlanSchMID.MaxLength = 40
            Me.columnAcGrabFoodCategoryID.AllowDBNull = false
            Me.columnAcGrabFoodCategoryID.Caption = "Grab Food Category ID"
            Me.columnAcGrabFoodCategoryID.MaxLength = 20
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcGrabFoodCategoryName.Caption = "Grab Food Category Name"
            Me.columnAcGrabFoodCategoryName.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGrabFoodSellingTimePlanCategoryAsRow() As AcGrabFoodSellingTimePlanCategoryAsRow
            Return CType(Me.NewRow,AcGrabFoodSellingTimePlanCategoryAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabFoodSellingTimePlanCategoryAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabFoodSellingTimePlanCategoryAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGrabFoodSellingTimePlanCategoryAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanCategoryAsRowChanged(Me, New AcGrabFoodSellingTimePlanCategoryAsRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanCategoryAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabFoodSellingTimePlanCategoryAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanCategoryAsRowChanging(Me, New AcGrabFoodSellingTimePlanCategoryAsRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanCategoryAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabFoodSellingTimePlanCategoryAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanCategoryAsRowDeleted(Me, New AcGrabFoodSellingTimePlanCategoryAsRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanCategoryAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabFoodSellingTimePlanCategoryAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanCategoryAsRowDeleting(Me, New AcGrabFoodSellingTimePlanCategoryAsRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanCategoryAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGrabFoodSellingTimePlanCategoryAsRow(ByVal row As AcGrabFoodSellingTimePlanCategoryAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25361AcGrabFoodSellingTimePlanSchStockWizardDM = New ims25361AcGrabFoodSellingTimePlanSchStockWizardDM()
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
            attribute2.FixedValue = "AcGrabFoodSellingTimePlanCategoryAsDataTable"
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

Option Strict Off
Option Explicit On

Partial Public Class ims25961AcGrabMartSellingTimePlanSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabMartSellingTimePlanCategoryItemModiferGroupAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
        
        Private columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanCategoryItemAsID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartModifierGroupID As Global.System.Data.DataColumn
        
        Private columnModiferPrice As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcGrabMartModifierGroupName As Global.System.Data.DataColumn
        
        Private columnMinSelection As Global.System.Data.DataColumn
        
        Private columnMaxSelection As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowDeleting As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowDeleted As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow(ByVal row As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow( _
                    ByVal AcGrabMartSellingTimePlanCategoryItemModiferGroupAsID As String,  _
                    ByVal AcGrabMartSellingTimePlanCategoryItemAsID As String,  _
                    ByVal AcGrabMartModifierGroupID As String,  _
                    ByVal ModiferPrice As Decimal,  _
                    ByVal IsActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcGrabMartModifierGroupName As String,  _
                    ByVal MinSelection As Integer,  _
                    ByVal MaxSelection As Integer) As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow
            Dim rowAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow = CType(Me.NewRow,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabMartSellingTimePlanCategoryItemModiferGroupAsID, AcGrabMartSellingTimePlanCategoryItemAsID, AcGrabMartModifierGroupID, ModiferPrice, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcGrabMartModifierGroupName, MinSelection, MaxSelection}
            rowAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
            Return rowAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID(ByVal AcGrabMartSellingTimePlanCategoryItemModiferGroupAsID As String) As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow
            Return CType(Me.Rows.Find(New Object() {AcGrabMartSellingTimePlanCategoryItemModiferGroupAsID}),AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsDataTable = CType(MyBase.Clone,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabMartSellingTimePlanCategoryItemModiferGroupAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID = MyBase.Columns("AcGrabMartSellingTimePlanCategoryItemModiferGroupAsID")
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID = MyBase.Columns("AcGrabMartSellingTimePlanCategoryItemAsID")
            Me.columnAcGrabMartModifierGroupID = MyBase.Columns("AcGrabMartModifierGroupID")
            Me.columnModiferPrice = MyBase.Columns("ModiferPrice")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcGrabMartModifierGroupName = MyBase.Columns("AcGrabMartModifierGroupName")
            Me.columnMinSelection = MyBase.Columns("MinSelection")
            Me.columnMaxSelection = MyBase.Columns("MaxSelection")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanCategoryItemModiferGroupAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID)
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanCategoryItemAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanCategoryItemAsID)
            Me.columnAcGrabMartModifierGroupID = New Global.System.Data.DataColumn("AcGrabMartModifierGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartModifierGroupID)
            Me.columnModiferPrice = New Global.System.Data.DataColumn("ModiferPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModiferPrice)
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
            Me.columnAcGrabMartModifierGroupName = New Global.System.Data.DataColumn("AcGrabMartModifierGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartModifierGroupName)
            Me.columnMinSelection = New Global.System.Data.DataColumn("MinSelection", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSelection)
            Me.columnMaxSelection = New Global.System.Data.DataColumn("MaxSelection", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSelection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID}, true))
            Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID.Unique = true
            Me.columnAcGrabMartSellingTimePlanCategoryItemModiferGroupAsID.MaxLength = 40
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID.MaxLength = 40
            Me.columnAcGrabMartModifierGroupID.AllowDBNull = false
            Me.columnAcGrabMartModifierGroupID.MaxLength = 20
            Me.columnModiferPrice.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcGrabMartModifierGroupName.Caption = "Modifier Group Name"
            Me.columnAcGrabMartModifierGroupName.MaxLength = 50
            Me.columnMinSelection.Caption = "Min. Selection"
            Me.columnMaxSelection.Caption = "Max. Selection"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow() As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow
            Return CType(Me.NewRow,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChanged(Me, New AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangeEvent(CType(e.Row,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChanging(Me, New AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangeEvent(CType(e.Row,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowDeleted(Me, New AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangeEvent(CType(e.Row,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowDeleting(Me, New AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRowChangeEvent(CType(e.Row,AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow(ByVal row As AcGrabMartSellingTimePlanCategoryItemModiferGroupAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25961AcGrabMartSellingTimePlanSchStockWizardDM = New ims25961AcGrabMartSellingTimePlanSchStockWizardDM()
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
            attribute2.FixedValue = "AcGrabMartSellingTimePlanCategoryItemModiferGroupAsDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcGrabMartSellingTimePlanSchMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGrabMartSellingTimePlanSchMRow)
        
        Private columnAcGrabMartSellingTimePlanSchMID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanSchMDesc As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanMID As Global.System.Data.DataColumn
        
        Private columnEffectiveFrom As Global.System.Data.DataColumn
        
        Private columnInvalidFrom As Global.System.Data.DataColumn
        
        Private columnIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcGrabMartSellingTimePlanSchM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanSchMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanSchMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanSchMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanSchMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvalidFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvalidFrom
            End Get
        End Property
        
    End Class
    
End Class

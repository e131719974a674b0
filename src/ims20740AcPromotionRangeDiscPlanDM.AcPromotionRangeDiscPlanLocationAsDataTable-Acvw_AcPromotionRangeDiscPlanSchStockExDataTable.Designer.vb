Option Strict Off
Option Explicit On

Partial Public Class ims20740AcPromotionRangeDiscPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionRangeDiscPlanLocationAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionRangeDiscPlanLocationAsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanLocationAsRowDeleting As AcPromotionRangeDiscPlanLocationAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanLocationAsRowDeleted As AcPromotionRangeDiscPlanLocationAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionRangeDiscPlanLocationAsRow(ByVal row As AcPromotionRangeDiscPlanLocationAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionRangeDiscPlanLocationAsRow( _
                    ByVal AcPromotionRangeDiscPlanLocationAsID As String,  _
                    ByVal AcPromotionRangeDiscPlanID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal IsPlanActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcLocationDesc As String) As AcPromotionRangeDiscPlanLocationAsRow
            Dim rowAcPromotionRangeDiscPlanLocationAsRow As AcPromotionRangeDiscPlanLocationAsRow = CType(Me.NewRow,AcPromotionRangeDiscPlanLocationAsRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionRangeDiscPlanLocationAsID, AcPromotionRangeDiscPlanID, AcCompanyID, AcLocationID, IsPlanActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc}
            rowAcPromotionRangeDiscPlanLocationAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionRangeDiscPlanLocationAsRow)
            Return rowAcPromotionRangeDiscPlanLocationAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionRangeDiscPlanLocationAsID(ByVal AcPromotionRangeDiscPlanLocationAsID As String) As AcPromotionRangeDiscPlanLocationAsRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionRangeDiscPlanLocationAsID}),AcPromotionRangeDiscPlanLocationAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionRangeDiscPlanLocationAsDataTable = CType(MyBase.Clone,AcPromotionRangeDiscPlanLocationAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionRangeDiscPlanLocationAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionRangeDiscPlanLocationAsID = MyBase.Columns("AcPromotionRangeDiscPlanLocationAsID")
            Me.columnAcPromotionRangeDiscPlanID = MyBase.Columns("AcPromotionRangeDiscPlanID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnIsPlanActive = MyBase.Columns("IsPlanActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionRangeDiscPlanLocationAsID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanLocationAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanLocationAsID)
            Me.columnAcPromotionRangeDiscPlanID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnIsPlanActive = New Global.System.Data.DataColumn("IsPlanActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPlanActive)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionRangeDiscPlanLocationAs", New Global.System.Data.DataColumn() {Me.columnAcPromotionRangeDiscPlanLocationAsID}, true))
            Me.columnAcPromotionRangeDiscPlanLocationAsID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanLocationAsID.Unique = true
            Me.columnAcPromotionRangeDiscPlanLocationAsID.MaxLength = 40
            Me.columnAcPromotionRangeDiscPlanID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.MaxLength = 20
            Me.columnIsPlanActive.AllowDBNull = false
            Me.columnIsPlanActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionRangeDiscPlanLocationAsRow() As AcPromotionRangeDiscPlanLocationAsRow
            Return CType(Me.NewRow,AcPromotionRangeDiscPlanLocationAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionRangeDiscPlanLocationAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionRangeDiscPlanLocationAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionRangeDiscPlanLocationAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanLocationAsRowChanged(Me, New AcPromotionRangeDiscPlanLocationAsRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanLocationAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionRangeDiscPlanLocationAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanLocationAsRowChanging(Me, New AcPromotionRangeDiscPlanLocationAsRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanLocationAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionRangeDiscPlanLocationAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanLocationAsRowDeleted(Me, New AcPromotionRangeDiscPlanLocationAsRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanLocationAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPromotionRangeDiscPlanLocationAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanLocationAsRowDeleting(Me, New AcPromotionRangeDiscPlanLocationAsRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanLocationAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionRangeDiscPlanLocationAsRow(ByVal row As AcPromotionRangeDiscPlanLocationAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20740AcPromotionRangeDiscPlanDM = New ims20740AcPromotionRangeDiscPlanDM()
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
            attribute2.FixedValue = "AcPromotionRangeDiscPlanLocationAsDataTable"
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
    Partial Public Class Acvw_AcPromotionRangeDiscPlanSchStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionRangeDiscPlanSchStockExRow)
        
        Private columnAcPromotionRangeDiscPlanSchStockID As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnBatchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnBatchConfirmBy As Global.System.Data.DataColumn
        
        Private columnBatchConfirmDate As Global.System.Data.DataColumn
        
        Private columnBatchIsCanceled As Global.System.Data.DataColumn
        
        Private columnBatchCancelBy As Global.System.Data.DataColumn
        
        Private columnBatchCancelDate As Global.System.Data.DataColumn
        
        Private columnSchBatchCreateBy As Global.System.Data.DataColumn
        
        Private columnSchBatchCreateDate As Global.System.Data.DataColumn
        
        Private columnSchBatchEditBy As Global.System.Data.DataColumn
        
        Private columnSchBatchEditDate As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchPromoMDesc As Global.System.Data.DataColumn
        
        Private columnSchPromoStartDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEndDate As Global.System.Data.DataColumn
        
        Private columnSchPromoIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnSchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnSchConfirmBy As Global.System.Data.DataColumn
        
        Private columnSchConfirmDate As Global.System.Data.DataColumn
        
        Private columnSchIsCanceled As Global.System.Data.DataColumn
        
        Private columnSchCancelBy As Global.System.Data.DataColumn
        
        Private columnSchCancelDate As Global.System.Data.DataColumn
        
        Private columnSchPromoCreateBy As Global.System.Data.DataColumn
        
        Private columnSchPromoCreateDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEditBy As Global.System.Data.DataColumn
        
        Private columnSchPromoEditDate As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchRangeID As Global.System.Data.DataColumn
        
        Private columnRangeEffectiveFrom As Global.System.Data.DataColumn
        
        Private columnRangeInvalidWhen As Global.System.Data.DataColumn
        
        Private columnRangeDiscountType As Global.System.Data.DataColumn
        
        Private columnRangeDiscountValue As Global.System.Data.DataColumn
        
        Private columnRngCreateBy As Global.System.Data.DataColumn
        
        Private columnRngCreateDate As Global.System.Data.DataColumn
        
        Private columnRngEditBy As Global.System.Data.DataColumn
        
        Private columnRngEditDate As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockDescription2 As Global.System.Data.DataColumn
        
        Private columnStockUOMRate As Global.System.Data.DataColumn
        
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        Private columnAcStockColorID As Global.System.Data.DataColumn
        
        Private columnAcStockSizeID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDesc As Global.System.Data.DataColumn
        
        Private columnAcStockBrandDesc As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockColorDesc As Global.System.Data.DataColumn
        
        Private columnAcStockSizeDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        Private columnStockArticleNo As Global.System.Data.DataColumn
        
        Private columnStockCost As Global.System.Data.DataColumn
        
        Private columnSupplierPrice As Global.System.Data.DataColumn
        
        Private columnSupplierRemark As Global.System.Data.DataColumn
        
        Private columnIsEnableLimitedQty As Global.System.Data.DataColumn
        
        Private columnLimitedQtyForMemberOnly As Global.System.Data.DataColumn
        
        Private columnLimitedQtyForPromotionPeriodOnly As Global.System.Data.DataColumn
        
        Private columnLimitedQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_AcPromotionRangeDiscPlanSchStockEx"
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
        Public ReadOnly Property AcPromotionRangeDiscPlanSchStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionRangeDiscPlanSchStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionRangeDiscPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionRangeDiscPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionRangeDiscPlanSchPromoMBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID
            End Get
        End Property
        
    End Class
    
End Class

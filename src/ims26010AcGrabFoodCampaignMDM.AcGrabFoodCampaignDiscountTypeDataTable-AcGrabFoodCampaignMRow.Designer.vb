Option Strict Off
Option Explicit On

Partial Public Class ims26010AcGrabFoodCampaignMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabFoodCampaignDiscountTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAcGrabFoodCampaignDiscountTypeRow(ByVal row As AcGrabFoodCampaignDiscountTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcGrabFoodCampaignDiscountTypeRow(ByVal GrabFoodDiscountTypeID As String, ByVal DiscountTypeDesc As String, ByVal IsActive As String) As AcGrabFoodCampaignDiscountTypeRow
            Dim rowAcGrabFoodCampaignDiscountTypeRow As AcGrabFoodCampaignDiscountTypeRow = CType(Me.NewRow,AcGrabFoodCampaignDiscountTypeRow)
            Dim columnValuesArray() As Object = New Object() {GrabFoodDiscountTypeID, DiscountTypeDesc, IsActive}
            rowAcGrabFoodCampaignDiscountTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabFoodCampaignDiscountTypeRow)
            Return rowAcGrabFoodCampaignDiscountTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGrabFoodDiscountTypeID(ByVal GrabFoodDiscountTypeID As String) As AcGrabFoodCampaignDiscountTypeRow
            Return CType(Me.Rows.Find(New Object() {GrabFoodDiscountTypeID}),AcGrabFoodCampaignDiscountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabFoodCampaignDiscountTypeDataTable = CType(MyBase.Clone,AcGrabFoodCampaignDiscountTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabFoodCampaignDiscountTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGrabFoodDiscountTypeID = MyBase.Columns("GrabFoodDiscountTypeID")
            Me.columnDiscountTypeDesc = MyBase.Columns("DiscountTypeDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGrabFoodDiscountTypeID = New Global.System.Data.DataColumn("GrabFoodDiscountTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrabFoodDiscountTypeID)
            Me.columnDiscountTypeDesc = New Global.System.Data.DataColumn("DiscountTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountTypeDesc)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGrabFoodDiscountTypeID}, true))
            Me.columnGrabFoodDiscountTypeID.AllowDBNull = false
            Me.columnGrabFoodDiscountTypeID.Unique = true
            Me.columnGrabFoodDiscountTypeID.Caption = "Discount Type ID"
            Me.columnGrabFoodDiscountTypeID.MaxLength = 50
            Me.columnDiscountTypeDesc.AllowDBNull = false
            Me.columnDiscountTypeDesc.Caption = "Description"
            Me.columnDiscountTypeDesc.MaxLength = 200
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcGrabFoodCampaignDiscountTypeRow() As AcGrabFoodCampaignDiscountTypeRow
            Return CType(Me.NewRow,AcGrabFoodCampaignDiscountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabFoodCampaignDiscountTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabFoodCampaignDiscountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGrabFoodCampaignDiscountTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodCampaignDiscountTypeRowChanged(Me, New AcGrabFoodCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabFoodCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabFoodCampaignDiscountTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodCampaignDiscountTypeRowChanging(Me, New AcGrabFoodCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabFoodCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabFoodCampaignDiscountTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodCampaignDiscountTypeRowDeleted(Me, New AcGrabFoodCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabFoodCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabFoodCampaignDiscountTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodCampaignDiscountTypeRowDeleting(Me, New AcGrabFoodCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabFoodCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcGrabFoodCampaignDiscountTypeRow(ByVal row As AcGrabFoodCampaignDiscountTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims26010AcGrabFoodCampaignMDM = New ims26010AcGrabFoodCampaignMDM()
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
            attribute2.FixedValue = "AcGrabFoodCampaignDiscountTypeDataTable"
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
    Partial Public Class AcGrabFoodCampaignMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGrabFoodCampaignM As AcGrabFoodCampaignMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGrabFoodCampaignM = CType(Me.Table,AcGrabFoodCampaignMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabFoodCampaignMID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodCampaignMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodCampaignMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabFoodCampaignMDesc() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodCampaignMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodCampaignMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabFoodStoreID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignStartDateTime() As Date
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignStartDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignStartDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignEndDateTime() As Date
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignEndDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignEndDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignMaxLimit() As Integer
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignMaxLimitColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignMaxLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignMaxPerUser() As Integer
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignMaxPerUserColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignMaxPerUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllBuyerEntitled() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.IsAllBuyerEntitledColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.IsAllBuyerEntitledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.MinAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinAmount' in table 'AcGrabFoodCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.MinAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BundleQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.BundleQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BundleQty' in table 'AcGrabFoodCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.BundleQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllDayCampaign() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.IsAllDayCampaignColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.IsAllDayCampaignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountType() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountCap() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountCapColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampaignDiscountCap' in table 'AcGrabFoodCampaignM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountScopeType() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountScopeTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignDiscountScopeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignCustomTag() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignCustomTagColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignCustomTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignCustomTagValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.CampaignCustomTagValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampaignCustomTagValue' in table 'AcGrabFoodCampaignM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CampaignCustomTagValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrabFoodCampaignID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.GrabFoodCampaignIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrabFoodCampaignID' in table 'AcGrabFoodCampaignM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.GrabFoodCampaignIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGrabFoodCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGrabFoodCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGrabFoodCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGrabFoodCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGrabFoodCampaignM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabFoodStoreDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodStoreDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodStoreDesc' in table 'AcGrabFoodCampaignM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodCampaignM.AcGrabFoodStoreDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

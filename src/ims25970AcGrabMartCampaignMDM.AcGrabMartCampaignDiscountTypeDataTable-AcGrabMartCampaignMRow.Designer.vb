Partial Public Class ims25970AcGrabMartCampaignMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabMartCampaignDiscountTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcGrabMartCampaignDiscountTypeRow(ByVal GrabMartDiscountTypeID As String, ByVal DiscountTypeDesc As String, ByVal IsActive As String) As AcGrabMartCampaignDiscountTypeRow
            Dim rowAcGrabMartCampaignDiscountTypeRow As AcGrabMartCampaignDiscountTypeRow = CType(Me.NewRow,AcGrabMartCampaignDiscountTypeRow)
            Dim columnValuesArray() As Object = New Object() {GrabMartDiscountTypeID, DiscountTypeDesc, IsActive}
            rowAcGrabMartCampaignDiscountTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabMartCampaignDiscountTypeRow)
            Return rowAcGrabMartCampaignDiscountTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGrabMartDiscountTypeID(ByVal GrabMartDiscountTypeID As String) As AcGrabMartCampaignDiscountTypeRow
            Return CType(Me.Rows.Find(New Object() {GrabMartDiscountTypeID}),AcGrabMartCampaignDiscountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabMartCampaignDiscountTypeDataTable = CType(MyBase.Clone,AcGrabMartCampaignDiscountTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabMartCampaignDiscountTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGrabMartDiscountTypeID = MyBase.Columns("GrabMartDiscountTypeID")
            Me.columnDiscountTypeDesc = MyBase.Columns("DiscountTypeDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGrabMartDiscountTypeID = New Global.System.Data.DataColumn("GrabMartDiscountTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrabMartDiscountTypeID)
            Me.columnDiscountTypeDesc = New Global.System.Data.DataColumn("DiscountTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountTypeDesc)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGrabMartDiscountTypeID}, true))
            Me.columnGrabMartDiscountTypeID.AllowDBNull = false
            Me.columnGrabMartDiscountTypeID.Unique = true
            Me.columnGrabMartDiscountTypeID.Caption = "Discount Type ID"
            Me.columnGrabMartDiscountTypeID.MaxLength = 50
            Me.columnDiscountTypeDesc.AllowDBNull = false
            Me.columnDiscountTypeDesc.Caption = "Description"
            Me.columnDiscountTypeDesc.MaxLength = 200
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcGrabMartCampaignDiscountTypeRow() As AcGrabMartCampaignDiscountTypeRow
            Return CType(Me.NewRow,AcGrabMartCampaignDiscountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabMartCampaignDiscountTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabMartCampaignDiscountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGrabMartCampaignDiscountTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignDiscountTypeRowChanged(Me, New AcGrabMartCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabMartCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabMartCampaignDiscountTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignDiscountTypeRowChanging(Me, New AcGrabMartCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabMartCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabMartCampaignDiscountTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignDiscountTypeRowDeleted(Me, New AcGrabMartCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabMartCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabMartCampaignDiscountTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignDiscountTypeRowDeleting(Me, New AcGrabMartCampaignDiscountTypeRowChangeEvent(CType(e.Row,AcGrabMartCampaignDiscountTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcGrabMartCampaignDiscountTypeRow(ByVal row As AcGrabMartCampaignDiscountTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25970AcGrabMartCampaignMDM = New ims25970AcGrabMartCampaignMDM()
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
            attribute2.FixedValue = "AcGrabMartCampaignDiscountTypeDataTable"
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
    Partial Public Class AcGrabMartCampaignMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGrabMartCampaignM As AcGrabMartCampaignMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGrabMartCampaignM = CType(Me.Table,AcGrabMartCampaignMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabMartCampaignMID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.AcGrabMartCampaignMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.AcGrabMartCampaignMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabMartCampaignMDesc() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.AcGrabMartCampaignMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.AcGrabMartCampaignMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabMartStoreID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.AcGrabMartStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.AcGrabMartStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignStartDateTime() As Date
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignStartDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignStartDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignEndDateTime() As Date
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignEndDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignEndDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignMaxLimit() As Integer
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignMaxLimitColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignMaxLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignMaxPerUser() As Integer
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignMaxPerUserColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignMaxPerUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllBuyerEntitled() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.IsAllBuyerEntitledColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.IsAllBuyerEntitledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.MinAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinAmount' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.MinAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BundleQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.BundleQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BundleQty' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.BundleQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAllDayCampaign() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.IsAllDayCampaignColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.IsAllDayCampaignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountType() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountCap() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignDiscountCapColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampaignDiscountCap' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignDiscountCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignDiscountScopeType() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignDiscountScopeTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignDiscountScopeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignCustomTag() As String
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignCustomTagColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignCustomTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CampaignCustomTagValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.CampaignCustomTagValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CampaignCustomTagValue' in table 'AcGrabMartCampaignM' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CampaignCustomTagValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrabMartCampaignID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.GrabMartCampaignIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrabMartCampaignID' in table 'AcGrabMartCampaignM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.GrabMartCampaignIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGrabMartCampaignM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcGrabMartStoreDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.AcGrabMartStoreDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartStoreDesc' in table 'AcGrabMartCampaignM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.AcGrabMartStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsBundlePromo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartCampaignM.IsBundlePromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBundlePromo' in table 'AcGrabMartCampaignM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartCampaignM.IsBundlePromoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

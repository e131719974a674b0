Option Strict Off
Option Explicit On

Partial Public Class ims25960AcGrabMartSellingTimePlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGrabMartSellingTimePlanMID = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanMID)
            Me.columnAcGrabMartSellingTimePlanMDesc = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanMDesc)
            Me.columnAcGrabMartSellingTimePlanSchMID = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanSchMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanSchMID)
            Me.columnAcGrabMartSellingTimePlanSchMDesc = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanSchMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanSchMDesc)
            Me.columnEffectiveFrom = New Global.System.Data.DataColumn("EffectiveFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveFrom)
            Me.columnInvalidFrom = New Global.System.Data.DataColumn("InvalidFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalidFrom)
            Me.columnIsAllDayEvent = New Global.System.Data.DataColumn("IsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllDayEvent)
            Me.columnAcGrabMartSellingTimePlanCategoryAsID = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanCategoryAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanCategoryAsID)
            Me.columnAcGrabMartCategoryID = New Global.System.Data.DataColumn("AcGrabMartCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartCategoryID)
            Me.columnAcGrabMartCategoryName = New Global.System.Data.DataColumn("AcGrabMartCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartCategoryName)
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID = New Global.System.Data.DataColumn("AcGrabMartSellingTimePlanCategoryItemAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartSellingTimePlanCategoryItemAsID)
            Me.columnAcGrabMartItemID = New Global.System.Data.DataColumn("AcGrabMartItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartItemID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnIsSpecialTypeItem = New Global.System.Data.DataColumn("IsSpecialTypeItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSpecialTypeItem)
            Me.columnMenuItemName = New Global.System.Data.DataColumn("MenuItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuItemName)
            Me.columnMenuItemDescription = New Global.System.Data.DataColumn("MenuItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuItemDescription)
            Me.columnItemPrice = New Global.System.Data.DataColumn("ItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPrice)
            Me.columnAcGrabMartSellingTimePlanMID.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanMID.MaxLength = 20
            Me.columnAcGrabMartSellingTimePlanMDesc.MaxLength = 100
            Me.columnAcGrabMartSellingTimePlanSchMID.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanSchMID.Caption = "Schedule ID"
            Me.columnAcGrabMartSellingTimePlanSchMID.MaxLength = 40
            Me.columnAcGrabMartSellingTimePlanSchMDesc.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanSchMDesc.Caption = "Schedule Description"
            Me.columnAcGrabMartSellingTimePlanSchMDesc.MaxLength = 100
            Me.columnEffectiveFrom.AllowDBNull = false
            Me.columnEffectiveFrom.Caption = "Effective From"
            Me.columnInvalidFrom.AllowDBNull = false
            Me.columnInvalidFrom.Caption = "Invalid From"
            Me.columnIsAllDayEvent.AllowDBNull = false
            Me.columnIsAllDayEvent.Caption = "All Day Event"
            Me.columnIsAllDayEvent.MaxLength = 1
            Me.columnAcGrabMartSellingTimePlanCategoryAsID.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanCategoryAsID.Caption = "Category Record ID"
            Me.columnAcGrabMartSellingTimePlanCategoryAsID.MaxLength = 40
            Me.columnAcGrabMartCategoryID.AllowDBNull = false
            Me.columnAcGrabMartCategoryID.Caption = "GrabMart Category ID"
            Me.columnAcGrabMartCategoryID.MaxLength = 50
            Me.columnAcGrabMartCategoryName.AllowDBNull = false
            Me.columnAcGrabMartCategoryName.Caption = "GrabMart Category Name"
            Me.columnAcGrabMartCategoryName.MaxLength = 200
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID.AllowDBNull = false
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID.Caption = "Category Item Record ID"
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID.MaxLength = 40
            Me.columnAcGrabMartItemID.Caption = "GrabMart Item ID"
            Me.columnAcGrabMartItemID.MaxLength = 40
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UoM"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnIsSpecialTypeItem.Caption = "Is Special"
            Me.columnIsSpecialTypeItem.MaxLength = 1
            Me.columnMenuItemName.Caption = "Menu Item Name"
            Me.columnMenuItemName.MaxLength = 80
            Me.columnMenuItemDescription.Caption = "Menu Item Description"
            Me.columnMenuItemDescription.MaxLength = 300
            Me.columnItemPrice.Caption = "Item Price"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow() As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
            Return CType(Me.NewRow,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChanged(Me, New Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChanging(Me, New Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowDeleted(Me, New Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowDeleting(Me, New Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow(ByVal row As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25960AcGrabMartSellingTimePlanMDM = New ims25960AcGrabMartSellingTimePlanMDM()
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
            attribute2.FixedValue = "Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable"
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
    Partial Public Class AcGrabMartSellingTimePlanMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGrabMartSellingTimePlanM As AcGrabMartSellingTimePlanMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGrabMartSellingTimePlanM = CType(Me.Table,AcGrabMartSellingTimePlanMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanMID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartSellingTimePlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartSellingTimePlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartSellingTimePlanMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartSellingTimePlanMDesc' in table 'AcGrabMartSellingTi"& _ 
                            "mePlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartSellingTimePlanMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartStoreID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartStoreIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartStoreID' in table 'AcGrabMartSellingTimePlanM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlanStartPeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.PlanStartPeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanStartPeriod' in table 'AcGrabMartSellingTimePlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.PlanStartPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlanEndPeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.PlanEndPeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanEndPeriod' in table 'AcGrabMartSellingTimePlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.PlanEndPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.IsActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'AcGrabMartSellingTimePlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGrabMartSellingTimePlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGrabMartSellingTimePlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGrabMartSellingTimePlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGrabMartSellingTimePlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabMartSellingTimePlanMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartSellingTimePlanMDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabMartSellingTimePlanMDescNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartSellingTimePlanMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabMartStoreIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartStoreIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabMartStoreIDNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.AcGrabMartStoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlanStartPeriodNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.PlanStartPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlanStartPeriodNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.PlanStartPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlanEndPeriodNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.PlanEndPeriodColumn)
        End Function
        
    End Class
    
End Class

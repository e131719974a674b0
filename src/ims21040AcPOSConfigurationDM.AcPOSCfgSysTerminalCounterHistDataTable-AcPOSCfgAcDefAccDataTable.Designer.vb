Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AcPOSCfgSysTerminalCounterHistDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysTerminalCounterHistRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgSysTerminalCounterHistRowDeleting As AcPOSCfgSysTerminalCounterHistRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgSysTerminalCounterHistRowDeleted As AcPOSCfgSysTerminalCounterHistRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPOSCfgSysTerminalCounterHistRow(ByVal row As AcPOSCfgSysTerminalCounterHistRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPOSCfgSysTerminalCounterHistRow(ByVal AcClientSocketID As String, ByVal Terminal As String, ByVal sCounterStatus As String, ByVal CounterOpenBy As String, ByVal CounterOpenTime As Date, ByVal CounterCloseBy As String, ByVal CounterCloseTime As Date, ByVal CounterOpenAmount As Decimal) As AcPOSCfgSysTerminalCounterHistRow
            Dim rowAcPOSCfgSysTerminalCounterHistRow As AcPOSCfgSysTerminalCounterHistRow = CType(Me.NewRow,AcPOSCfgSysTerminalCounterHistRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketID, Terminal, sCounterStatus, CounterOpenBy, CounterOpenTime, CounterCloseBy, CounterCloseTime, CounterOpenAmount}
            rowAcPOSCfgSysTerminalCounterHistRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPOSCfgSysTerminalCounterHistRow)
            Return rowAcPOSCfgSysTerminalCounterHistRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcClientSocketIDTerminal(ByVal AcClientSocketID As String, ByVal Terminal As String) As AcPOSCfgSysTerminalCounterHistRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketID, Terminal}),AcPOSCfgSysTerminalCounterHistRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPOSCfgSysTerminalCounterHistDataTable = CType(MyBase.Clone,AcPOSCfgSysTerminalCounterHistDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPOSCfgSysTerminalCounterHistDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcClientSocketID = MyBase.Columns("AcClientSocketID")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnsCounterStatus = MyBase.Columns("sCounterStatus")
            Me.columnCounterOpenBy = MyBase.Columns("CounterOpenBy")
            Me.columnCounterOpenTime = MyBase.Columns("CounterOpenTime")
            Me.columnCounterCloseBy = MyBase.Columns("CounterCloseBy")
            Me.columnCounterCloseTime = MyBase.Columns("CounterCloseTime")
            Me.columnCounterOpenAmount = MyBase.Columns("CounterOpenAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcClientSocketID = New Global.System.Data.DataColumn("AcClientSocketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketID)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnsCounterStatus = New Global.System.Data.DataColumn("sCounterStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCounterStatus)
            Me.columnCounterOpenBy = New Global.System.Data.DataColumn("CounterOpenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterOpenBy)
            Me.columnCounterOpenTime = New Global.System.Data.DataColumn("CounterOpenTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterOpenTime)
            Me.columnCounterCloseBy = New Global.System.Data.DataColumn("CounterCloseBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterCloseBy)
            Me.columnCounterCloseTime = New Global.System.Data.DataColumn("CounterCloseTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterCloseTime)
            Me.columnCounterOpenAmount = New Global.System.Data.DataColumn("CounterOpenAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterOpenAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPOSCfgSysTerminalCounterHist", New Global.System.Data.DataColumn() {Me.columnAcClientSocketID, Me.columnTerminal}, true))
            Me.columnAcClientSocketID.AllowDBNull = false
            Me.columnAcClientSocketID.MaxLength = 40
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.MaxLength = 50
            Me.columnsCounterStatus.MaxLength = 1
            Me.columnCounterOpenBy.MaxLength = 10
            Me.columnCounterCloseBy.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPOSCfgSysTerminalCounterHistRow() As AcPOSCfgSysTerminalCounterHistRow
            Return CType(Me.NewRow,AcPOSCfgSysTerminalCounterHistRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPOSCfgSysTerminalCounterHistRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPOSCfgSysTerminalCounterHistRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPOSCfgSysTerminalCounterHistRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalCounterHistRowChanged(Me, New AcPOSCfgSysTerminalCounterHistRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalCounterHistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPOSCfgSysTerminalCounterHistRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalCounterHistRowChanging(Me, New AcPOSCfgSysTerminalCounterHistRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalCounterHistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPOSCfgSysTerminalCounterHistRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalCounterHistRowDeleted(Me, New AcPOSCfgSysTerminalCounterHistRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalCounterHistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPOSCfgSysTerminalCounterHistRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalCounterHistRowDeleting(Me, New AcPOSCfgSysTerminalCounterHistRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalCounterHistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPOSCfgSysTerminalCounterHistRow(ByVal row As AcPOSCfgSysTerminalCounterHistRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21040AcPOSConfigurationDM = New ims21040AcPOSConfigurationDM()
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
            attribute2.FixedValue = "AcPOSCfgSysTerminalCounterHistDataTable"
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
    Partial Public Class AcPOSCfgAcDefAccDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgAcDefAccRow)
        
        Private columnAcClientSocketID As Global.System.Data.DataColumn
        
        Private columnDefaultCardId As Global.System.Data.DataColumn
        
        Private columnPwpGrp1 As Global.System.Data.DataColumn
        
        Private columnPwpGrp2 As Global.System.Data.DataColumn
        
        Private columnPwpGrp3 As Global.System.Data.DataColumn
        
        Private columnAllowPoint As Global.System.Data.DataColumn
        
        Private columnPointExcludeDiscount As Global.System.Data.DataColumn
        
        Private columnPoints As Global.System.Data.DataColumn
        
        Private columnPointAmount As Global.System.Data.DataColumn
        
        Private columnFastPay1 As Global.System.Data.DataColumn
        
        Private columnFastPay2 As Global.System.Data.DataColumn
        
        Private columnFastPay3 As Global.System.Data.DataColumn
        
        Private columnFastPay4 As Global.System.Data.DataColumn
        
        Private columnFastPay5 As Global.System.Data.DataColumn
        
        Private columnFastPay6 As Global.System.Data.DataColumn
        
        Private columnCard1 As Global.System.Data.DataColumn
        
        Private columnCard2 As Global.System.Data.DataColumn
        
        Private columnCard3 As Global.System.Data.DataColumn
        
        Private columnCard4 As Global.System.Data.DataColumn
        
        Private columnCard5 As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnCard1PicPath As Global.System.Data.DataColumn
        
        Private columnCard2PicPath As Global.System.Data.DataColumn
        
        Private columnCard3PicPath As Global.System.Data.DataColumn
        
        Private columnCard4PicPath As Global.System.Data.DataColumn
        
        Private columnCard5PicPath As Global.System.Data.DataColumn
        
        Private columnOtherPicPath As Global.System.Data.DataColumn
        
        Private columnCard1Account As Global.System.Data.DataColumn
        
        Private columnCard2Account As Global.System.Data.DataColumn
        
        Private columnCard3Account As Global.System.Data.DataColumn
        
        Private columnCard4Account As Global.System.Data.DataColumn
        
        Private columnCard5Account As Global.System.Data.DataColumn
        
        Private columnOtherAccount As Global.System.Data.DataColumn
        
        Private columnIsRequestUpload As Global.System.Data.DataColumn
        
        Private columnDefaultCardGroup As Global.System.Data.DataColumn
        
        Private columnRequestUploadBy As Global.System.Data.DataColumn
        
        Private columnRequestUploadDate As Global.System.Data.DataColumn
        
        Private columnLastUploadDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPOSCfgAcDefAcc"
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
        Public ReadOnly Property AcClientSocketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcClientSocketID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultCardIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultCardId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PwpGrp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpGrp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PwpGrp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpGrp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PwpGrp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwpGrp3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllowPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PointExcludeDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointExcludeDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PointAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FastPay1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastPay1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FastPay2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastPay2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FastPay3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastPay3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FastPay4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastPay4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FastPay5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastPay5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FastPay6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastPay6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card1PicPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard1PicPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card2PicPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard2PicPath
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22500AcSVTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSVTFillingDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSVTFillingDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSVTFillingDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingDRowChanging(Me, New AcSVTFillingDRowChangeEvent(CType(e.Row,AcSVTFillingDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSVTFillingDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingDRowDeleted(Me, New AcSVTFillingDRowChangeEvent(CType(e.Row,AcSVTFillingDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSVTFillingDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingDRowDeleting(Me, New AcSVTFillingDRowChangeEvent(CType(e.Row,AcSVTFillingDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSVTFillingDRow(ByVal row As AcSVTFillingDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22500AcSVTFillingMDM = New ims22500AcSVTFillingMDM()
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
            attribute2.FixedValue = "AcSVTFillingDDataTable"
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
    Partial Public Class AcSVTFillingMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSVTFillingM As AcSVTFillingMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSVTFillingM = CType(Me.Table,AcSVTFillingMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSVTFillingMID() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.AcSVTFillingMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.AcSVTFillingMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSVTFillingMDesc() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.AcSVTFillingMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.AcSVTFillingMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSVTFillingProfileID() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.AcSVTFillingProfileIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.AcSVTFillingProfileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSubmit() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.IsSubmitColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.IsSubmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRevisedCopy() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.IsRevisedCopyColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.IsRevisedCopyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSVTRegistrationNo() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.TaxSVTRegistrationNoColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.TaxSVTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcSVTFillingM.TaxableDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.TaxableDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableDateTo() As Date
            Get
                Return CType(Me(Me.tableAcSVTFillingM.TaxableDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.TaxableDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnAndPaymentDueDate() As Date
            Get
                Return CType(Me(Me.tableAcSVTFillingM.ReturnAndPaymentDueDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.ReturnAndPaymentDueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11a_SL5_TaxableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11a_SL5_TaxableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11a_SL5_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11a_SL5_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11a_SL5_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11a_SL5_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11b_SL10_TaxableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11b_SL10_TaxableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11b_SL10_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11b_SL10_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11b_SL10_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11b_SL10_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11c_SV6_TaxableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11c_SV6_TaxableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11c_SV6_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11c_SV6_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11c_SV6_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11c_SV6_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11e_SVT_Unit() As Integer
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11e_SVT_UnitColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11e_SVT_UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11e_SVT_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_11e_SVT_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_11e_SVT_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_12() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_12Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_14() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_14Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_15_PenaltyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_15_PenaltyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_15_PenaltyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_15() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_15Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_16() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_16Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerLitre_Amount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_PerLitre_AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_PerLitre_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerLitre_TaxableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_PerLitre_TaxableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_PerLitre_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerLitre_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_PerLitre_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_PerLitre_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerKG_Amount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_PerKG_AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_PerKG_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerKG_TaxableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_PerKG_TaxableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_PerKG_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerKG_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_PerKG_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_PerKG_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_AdVolerum_Rate() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_AdVolerum_RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_AdVolerum_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_AdVolerum_TaxableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_AdVolerum_TaxableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_AdVolerum_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_AdVolerum_TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_17_AdVolerum_TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_17_AdVolerum_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18a() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_18aColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_18aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_1() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_18b_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_18b_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_2() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_18b_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_18b_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_3_1() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_18b_3_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_18b_3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_3_2() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_18b_3_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_18b_3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_3_3() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_18b_3_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_18b_3_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_19() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_19Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_20() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_20Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_21() As Decimal
            Get
                Return CType(Me(Me.tableAcSVTFillingM.SST02_21Column),Decimal)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.SST02_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationDate() As Date
            Get
                Return CType(Me(Me.tableAcSVTFillingM.DeclarationDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.DeclarationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantName() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.DeclarantNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.DeclarantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantIdentityNumber() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.DeclarantIdentityNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.DeclarantIdentityNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantDesignation() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.DeclarantDesignationColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.DeclarantDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantPhoneNo() As String
            Get
                Return CType(Me(Me.tableAcSVTFillingM.DeclarantPhoneNoColumn),String)
            End Get
            Set
                Me(Me.tableAcSVTFillingM.DeclarantPhoneNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

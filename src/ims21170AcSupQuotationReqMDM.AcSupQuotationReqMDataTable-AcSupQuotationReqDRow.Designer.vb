Option Strict Off
Option Explicit On

Partial Public Class ims21170AcSupQuotationReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupQuotationReqMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupQuotationReqMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21170AcSupQuotationReqMDM = New ims21170AcSupQuotationReqMDM()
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
            attribute2.FixedValue = "AcSupQuotationReqMDataTable"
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
    Partial Public Class AcSupQuotationReqDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupQuotationReqD As AcSupQuotationReqDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupQuotationReqD = CType(Me.Table,AcSupQuotationReqDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupQuotationReqDID() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.AcSupQuotationReqDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.AcSupQuotationReqDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupQuotationReqMID() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.AcSupQuotationReqMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.AcSupQuotationReqMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.ItemDiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountType' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTaxInput() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.ItemTaxInputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTaxInput' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemTaxInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemLocalGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemLocalGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemLocalDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemLocalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemLocalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemLocalTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemLocalTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemLocalTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.ItemRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark3' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchIsActive() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.MatchIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.MatchIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.MatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchType' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.MatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.MatchDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentNo' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.MatchDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchItemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.MatchItemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchItemNo' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.MatchItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupQuotationReqD.AcTaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxID' in table 'AcSupQuotationReqD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.AcTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemIsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemIsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIsCapitalGoods() As String
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemIsCapitalGoodsColumn),String)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemIsCapitalGoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemGSTPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemGSTPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPriceInput() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemUnitPriceInputColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemUnitPriceInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemUnitPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemUnitPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemUnitPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemUnitPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmountWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupQuotationReqD.ItemDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupQuotationReqD.ItemDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

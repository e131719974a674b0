Option Strict Off
Option Explicit On

Partial Public Class ims21180AcSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderDOpticalContactLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPurchaseOrderDOpticalContactLensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupPurchaseOrderDOpticalContactLensRow(ByVal row As AcSupPurchaseOrderDOpticalContactLensRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21180AcSupPurchaseOrderMDM = New ims21180AcSupPurchaseOrderMDM()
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
            attribute2.FixedValue = "AcSupPurchaseOrderDOpticalContactLensDataTable"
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
    Partial Public Class AcSupPurchaseOrderDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupPurchaseOrderD = CType(Me.Table,AcSupPurchaseOrderDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPurchaseOrderDID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AcSupPurchaseOrderDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcSupPurchaseOrderDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPurchaseOrderMID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AcSupPurchaseOrderMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcSupPurchaseOrderMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemDiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountType' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTaxInput() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemTaxInputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTaxInput' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemTaxInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark3' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchIsActive() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.MatchIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.MatchIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.MatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchType' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.MatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.MatchDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentNo' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.MatchDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchItemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.MatchItemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchItemNo' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.MatchItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcTaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemIsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemIsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIsCapitalGoods() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemIsCapitalGoodsColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemIsCapitalGoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemGSTPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemGSTPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPriceInput() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceInputColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemUnitPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

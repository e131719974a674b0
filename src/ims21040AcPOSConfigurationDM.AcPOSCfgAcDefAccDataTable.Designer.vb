Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgAcDefAccDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgAcDefAccRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card3PicPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard3PicPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card4PicPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard4PicPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card5PicPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard5PicPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherPicPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPicPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card1AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard1Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card2AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard2Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card3AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard3Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card4AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard4Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Card5AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard5Account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRequestUploadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequestUpload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultCardGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultCardGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestUploadByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestUploadBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestUploadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestUploadDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastUploadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUploadDate
            End Get
        End Property
        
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As AcPOSCfgAcDefAccRow
            Get
                Return CType(Me.Rows(index),AcPOSCfgAcDefAccRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgAcDefAccRowChanging As AcPOSCfgAcDefAccRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgAcDefAccRowChanged As AcPOSCfgAcDefAccRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgAcDefAccRowDeleting As AcPOSCfgAcDefAccRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgAcDefAccRowDeleted As AcPOSCfgAcDefAccRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPOSCfgAcDefAccRow(ByVal row As AcPOSCfgAcDefAccRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPOSCfgAcDefAccRow( _
                    ByVal AcClientSocketID As String,  _
                    ByVal DefaultCardId As String,  _
                    ByVal PwpGrp1 As String,  _
                    ByVal PwpGrp2 As String,  _
                    ByVal PwpGrp3 As String,  _
                    ByVal AllowPoint As String,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal Points As Decimal,  _
                    ByVal PointAmount As Decimal,  _
                    ByVal FastPay1 As Decimal,  _
                    ByVal FastPay2 As Decimal,  _
                    ByVal FastPay3 As Decimal,  _
                    ByVal FastPay4 As Decimal,  _
                    ByVal FastPay5 As Decimal,  _
                    ByVal FastPay6 As Decimal,  _
                    ByVal Card1 As String,  _
                    ByVal Card2 As String,  _
                    ByVal Card3 As String,  _
                    ByVal Card4 As String,  _
                    ByVal Card5 As String,  _
                    ByVal Other As String,  _
                    ByVal Card1PicPath As String,  _
                    ByVal Card2PicPath As String,  _
                    ByVal Card3PicPath As String,  _
                    ByVal Card4PicPath As String,  _
                    ByVal Card5PicPath As String,  _
                    ByVal OtherPicPath As String,  _
                    ByVal Card1Account As String,  _
                    ByVal Card2Account As String,  _
                    ByVal Card3Account As String,  _
                    ByVal Card4Account As String,  _
                    ByVal Card5Account As String,  _
                    ByVal OtherAccount As String,  _
                    ByVal IsRequestUpload As String,  _
                    ByVal DefaultCardGroup As String,  _
                    ByVal RequestUploadBy As String,  _
                    ByVal RequestUploadDate As Date,  _
                    ByVal LastUploadDate As Date) As AcPOSCfgAcDefAccRow
            Dim rowAcPOSCfgAcDefAccRow As AcPOSCfgAcDefAccRow = CType(Me.NewRow,AcPOSCfgAcDefAccRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketID, DefaultCardId, PwpGrp1, PwpGrp2, PwpGrp3, AllowPoint, PointExcludeDiscount, Points, PointAmount, FastPay1, FastPay2, FastPay3, FastPay4, FastPay5, FastPay6, Card1, Card2, Card3, Card4, Card5, Other, Card1PicPath, Card2PicPath, Card3PicPath, Card4PicPath, Card5PicPath, OtherPicPath, Card1Account, Card2Account, Card3Account, Card4Account, Card5Account, OtherAccount, IsRequestUpload, DefaultCardGroup, RequestUploadBy, RequestUploadDate, LastUploadDate}
            rowAcPOSCfgAcDefAccRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPOSCfgAcDefAccRow)
            Return rowAcPOSCfgAcDefAccRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcClientSocketID(ByVal AcClientSocketID As String) As AcPOSCfgAcDefAccRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketID}),AcPOSCfgAcDefAccRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPOSCfgAcDefAccDataTable = CType(MyBase.Clone,AcPOSCfgAcDefAccDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPOSCfgAcDefAccDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcClientSocketID = MyBase.Columns("AcClientSocketID")
            Me.columnDefaultCardId = MyBase.Columns("DefaultCardId")
            Me.columnPwpGrp1 = MyBase.Columns("PwpGrp1")
            Me.columnPwpGrp2 = MyBase.Columns("PwpGrp2")
            Me.columnPwpGrp3 = MyBase.Columns("PwpGrp3")
            Me.columnAllowPoint = MyBase.Columns("AllowPoint")
            Me.columnPointExcludeDiscount = MyBase.Columns("PointExcludeDiscount")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnPointAmount = MyBase.Columns("PointAmount")
            Me.columnFastPay1 = MyBase.Columns("FastPay1")
            Me.columnFastPay2 = MyBase.Columns("FastPay2")
            Me.columnFastPay3 = MyBase.Columns("FastPay3")
            Me.columnFastPay4 = MyBase.Columns("FastPay4")
            Me.columnFastPay5 = MyBase.Columns("FastPay5")
            Me.columnFastPay6 = MyBase.Columns("FastPay6")
            Me.columnCard1 = MyBase.Columns("Card1")
            Me.columnCard2 = MyBase.Columns("Card2")
            Me.columnCard3 = MyBase.Columns("Card3")
            Me.columnCard4 = MyBase.Columns("Card4")
            Me.columnCard5 = MyBase.Columns("Card5")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCard1PicPath = MyBase.Columns("Card1PicPath")
            Me.columnCard2PicPath = MyBase.Columns("Card2PicPath")
            Me.columnCard3PicPath = MyBase.Columns("Card3PicPath")
            Me.columnCard4PicPath = MyBase.Columns("Card4PicPath")
            Me.columnCard5PicPath = MyBase.Columns("Card5PicPath")
            Me.columnOtherPicPath = MyBase.Columns("OtherPicPath")
            Me.columnCard1Account = MyBase.Columns("Card1Account")
            Me.columnCard2Account = MyBase.Columns("Card2Account")
            Me.columnCard3Account = MyBase.Columns("Card3Account")
            Me.columnCard4Account = MyBase.Columns("Card4Account")
            Me.columnCard5Account = MyBase.Columns("Card5Account")
            Me.columnOtherAccount = MyBase.Columns("OtherAccount")
            Me.columnIsRequestUpload = MyBase.Columns("IsRequestUpload")
            Me.columnDefaultCardGroup = MyBase.Columns("DefaultCardGroup")
            Me.columnRequestUploadBy = MyBase.Columns("RequestUploadBy")
            Me.columnRequestUploadDate = MyBase.Columns("RequestUploadDate")
            Me.columnLastUploadDate = MyBase.Columns("LastUploadDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcClientSocketID = New Global.System.Data.DataColumn("AcClientSocketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketID)
            Me.columnDefaultCardId = New Global.System.Data.DataColumn("DefaultCardId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCardId)
            Me.columnPwpGrp1 = New Global.System.Data.DataColumn("PwpGrp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp1)
            Me.columnPwpGrp2 = New Global.System.Data.DataColumn("PwpGrp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp2)
            Me.columnPwpGrp3 = New Global.System.Data.DataColumn("PwpGrp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp3)
            Me.columnAllowPoint = New Global.System.Data.DataColumn("AllowPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowPoint)
            Me.columnPointExcludeDiscount = New Global.System.Data.DataColumn("PointExcludeDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointExcludeDiscount)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnPointAmount = New Global.System.Data.DataColumn("PointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointAmount)
            Me.columnFastPay1 = New Global.System.Data.DataColumn("FastPay1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay1)
            Me.columnFastPay2 = New Global.System.Data.DataColumn("FastPay2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay2)
            Me.columnFastPay3 = New Global.System.Data.DataColumn("FastPay3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay3)
            Me.columnFastPay4 = New Global.System.Data.DataColumn("FastPay4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay4)
            Me.columnFastPay5 = New Global.System.Data.DataColumn("FastPay5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay5)
            Me.columnFastPay6 = New Global.System.Data.DataColumn("FastPay6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay6)
            Me.columnCard1 = New Global.System.Data.DataColumn("Card1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1)
            Me.columnCard2 = New Global.System.Data.DataColumn("Card2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2)
            Me.columnCard3 = New Global.System.Data.DataColumn("Card3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3)
            Me.columnCard4 = New Global.System.Data.DataColumn("Card4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4)
            Me.columnCard5 = New Global.System.Data.DataColumn("Card5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnCard1PicPath = New Global.System.Data.DataColumn("Card1PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1PicPath)
            Me.columnCard2PicPath = New Global.System.Data.DataColumn("Card2PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2PicPath)
            Me.columnCard3PicPath = New Global.System.Data.DataColumn("Card3PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3PicPath)
            Me.columnCard4PicPath = New Global.System.Data.DataColumn("Card4PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4PicPath)
            Me.columnCard5PicPath = New Global.System.Data.DataColumn("Card5PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5PicPath)
            Me.columnOtherPicPath = New Global.System.Data.DataColumn("OtherPicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPicPath)
            Me.columnCard1Account = New Global.System.Data.DataColumn("Card1Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1Account)
            Me.columnCard2Account = New Global.System.Data.DataColumn("Card2Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2Account)
            Me.columnCard3Account = New Global.System.Data.DataColumn("Card3Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3Account)
            Me.columnCard4Account = New Global.System.Data.DataColumn("Card4Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4Account)
            Me.columnCard5Account = New Global.System.Data.DataColumn("Card5Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5Account)
            Me.columnOtherAccount = New Global.System.Data.DataColumn("OtherAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAccount)
            Me.columnIsRequestUpload = New Global.System.Data.DataColumn("IsRequestUpload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestUpload)
            Me.columnDefaultCardGroup = New Global.System.Data.DataColumn("DefaultCardGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCardGroup)
            Me.columnRequestUploadBy = New Global.System.Data.DataColumn("RequestUploadBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestUploadBy)
            Me.columnRequestUploadDate = New Global.System.Data.DataColumn("RequestUploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestUploadDate)
            Me.columnLastUploadDate = New Global.System.Data.DataColumn("LastUploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUploadDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPOSCfgAcDefAcc", New Global.System.Data.DataColumn() {Me.columnAcClientSocketID}, true))
            Me.columnAcClientSocketID.AllowDBNull = false
            Me.columnAcClientSocketID.Unique = true
            Me.columnAcClientSocketID.MaxLength = 40
            Me.columnDefaultCardId.AllowDBNull = false
            Me.columnDefaultCardId.MaxLength = 10
            Me.columnPwpGrp1.MaxLength = 10
            Me.columnPwpGrp2.MaxLength = 10
            Me.columnPwpGrp3.MaxLength = 10
            Me.columnAllowPoint.MaxLength = 1
            Me.columnPointExcludeDiscount.MaxLength = 1
            Me.columnCard1.MaxLength = 100
            Me.columnCard2.MaxLength = 100
            Me.columnCard3.MaxLength = 100
            Me.columnCard4.MaxLength = 100
            Me.columnCard5.MaxLength = 100
            Me.columnOther.MaxLength = 20
            Me.columnCard1PicPath.MaxLength = 150
            Me.columnCard2PicPath.MaxLength = 150
            Me.columnCard3PicPath.MaxLength = 150
            Me.columnCard4PicPath.MaxLength = 150
            Me.columnCard5PicPath.MaxLength = 150
            Me.columnOtherPicPath.MaxLength = 150
            Me.columnCard1Account.MaxLength = 10
            Me.columnCard2Account.MaxLength = 10
            Me.columnCard3Account.MaxLength = 10
            Me.columnCard4Account.MaxLength = 10
            Me.columnCard5Account.MaxLength = 10
            Me.columnOtherAccount.MaxLength = 10
            Me.columnIsRequestUpload.AllowDBNull = false
            Me.columnIsRequestUpload.MaxLength = 1
            Me.columnDefaultCardGroup.MaxLength = 20
            Me.columnRequestUploadBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPOSCfgAcDefAccRow() As AcPOSCfgAcDefAccRow
            Return CType(Me.NewRow,AcPOSCfgAcDefAccRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPOSCfgAcDefAccRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPOSCfgAcDefAccRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPOSCfgAcDefAccRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgAcDefAccRowChanged(Me, New AcPOSCfgAcDefAccRowChangeEvent(CType(e.Row,AcPOSCfgAcDefAccRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

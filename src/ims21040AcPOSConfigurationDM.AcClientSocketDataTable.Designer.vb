Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcClientSocketDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcClientSocketRow)
        
        Private columnAcClientSocketID As Global.System.Data.DataColumn
        
        Private columnAcClientSocketDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnTerminalID As Global.System.Data.DataColumn
        
        Private columnAutoRunInMinute As Global.System.Data.DataColumn
        
        Private columnIsAutoRun As Global.System.Data.DataColumn
        
        Private columnIsFreshDownloadAll As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnIsEnabledRemote As Global.System.Data.DataColumn
        
        Private columnParentServerIP As Global.System.Data.DataColumn
        
        Private columnParentServerPort As Global.System.Data.DataColumn
        
        Private columnParentDatabaseName As Global.System.Data.DataColumn
        
        Private columnIsOnline As Global.System.Data.DataColumn
        
        Private columnIsPOSServer As Global.System.Data.DataColumn
        
        Private columnPOSDatabaseInstance As Global.System.Data.DataColumn
        
        Private columnPOSDatabaseName As Global.System.Data.DataColumn
        
        Private columnPOSDatabaseUserName As Global.System.Data.DataColumn
        
        Private columnPOSDatabasePassword As Global.System.Data.DataColumn
        
        Private columnParamValue As Global.System.Data.DataColumn
        
        Private columniCenterClientSocketParamValue As Global.System.Data.DataColumn
        
        Private columnProductSerialKey As Global.System.Data.DataColumn
        
        Private columnProductCoverSerialKey As Global.System.Data.DataColumn
        
        Private columnProductCoverExpiryDate As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnProgramName As Global.System.Data.DataColumn
        
        Private columnProgramParamValue As Global.System.Data.DataColumn
        
        Private columnIsEnableEInvoiceMYS As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSEffectiveToDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcClientSocket"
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
        Public ReadOnly Property AcClientSocketDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcClientSocketDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TerminalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoRunInMinuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoRunInMinute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoRunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoRun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsFreshDownloadAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsFreshDownloadAll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnabledRemoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnabledRemote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParentServerIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentServerIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParentServerPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentServerPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParentDatabaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentDatabaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPOSServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPOSServer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSDatabaseInstanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSDatabaseInstance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSDatabaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSDatabaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSDatabaseUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSDatabaseUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSDatabasePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSDatabasePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParamValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParamValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iCenterClientSocketParamValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCenterClientSocketParamValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductSerialKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductSerialKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductCoverSerialKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCoverSerialKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductCoverExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCoverExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProgramNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProgramParamValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramParamValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableEInvoiceMYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableEInvoiceMYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceMYSEffectiveFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceMYSEffectiveFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceMYSEffectiveToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceMYSEffectiveToDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcClientSocketRow
            Get
                Return CType(Me.Rows(index),AcClientSocketRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcClientSocketRowChanging As AcClientSocketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcClientSocketRowChanged As AcClientSocketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcClientSocketRowDeleting As AcClientSocketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcClientSocketRowDeleted As AcClientSocketRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcClientSocketRow(ByVal row As AcClientSocketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcClientSocketRow( _
                    ByVal AcClientSocketID As String,  _
                    ByVal AcClientSocketDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal TerminalID As String,  _
                    ByVal AutoRunInMinute As Decimal,  _
                    ByVal IsAutoRun As String,  _
                    ByVal IsFreshDownloadAll As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal IsActive As String,  _
                    ByVal IsEnabledRemote As String,  _
                    ByVal ParentServerIP As String,  _
                    ByVal ParentServerPort As Integer,  _
                    ByVal ParentDatabaseName As String,  _
                    ByVal IsOnline As String,  _
                    ByVal IsPOSServer As String,  _
                    ByVal POSDatabaseInstance As String,  _
                    ByVal POSDatabaseName As String,  _
                    ByVal POSDatabaseUserName As String,  _
                    ByVal POSDatabasePassword As String,  _
                    ByVal ParamValue As String,  _
                    ByVal iCenterClientSocketParamValue As String,  _
                    ByVal ProductSerialKey As String,  _
                    ByVal ProductCoverSerialKey As String,  _
                    ByVal ProductCoverExpiryDate As Date,  _
                    ByVal Remark As String,  _
                    ByVal ProgramName As String,  _
                    ByVal ProgramParamValue As String,  _
                    ByVal IsEnableEInvoiceMYS As String,  _
                    ByVal EInvoiceMYSEffectiveFromDate As Date,  _
                    ByVal EInvoiceMYSEffectiveToDate As Date) As AcClientSocketRow
            Dim rowAcClientSocketRow As AcClientSocketRow = CType(Me.NewRow,AcClientSocketRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketID, AcClientSocketDesc, AcCompanyID, AcLocationID, TerminalID, AutoRunInMinute, IsAutoRun, IsFreshDownloadAll, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, AcLocationDesc, IsActive, IsEnabledRemote, ParentServerIP, ParentServerPort, ParentDatabaseName, IsOnline, IsPOSServer, POSDatabaseInstance, POSDatabaseName, POSDatabaseUserName, POSDatabasePassword, ParamValue, iCenterClientSocketParamValue, ProductSerialKey, ProductCoverSerialKey, ProductCoverExpiryDate, Remark, ProgramName, ProgramParamValue, IsEnableEInvoiceMYS, EInvoiceMYSEffectiveFromDate, EInvoiceMYSEffectiveToDate}
            rowAcClientSocketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcClientSocketRow)
            Return rowAcClientSocketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcClientSocketID(ByVal AcClientSocketID As String) As AcClientSocketRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketID}),AcClientSocketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcClientSocketDataTable = CType(MyBase.Clone,AcClientSocketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcClientSocketDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcClientSocketID = MyBase.Columns("AcClientSocketID")
            Me.columnAcClientSocketDesc = MyBase.Columns("AcClientSocketDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnTerminalID = MyBase.Columns("TerminalID")
            Me.columnAutoRunInMinute = MyBase.Columns("AutoRunInMinute")
            Me.columnIsAutoRun = MyBase.Columns("IsAutoRun")
            Me.columnIsFreshDownloadAll = MyBase.Columns("IsFreshDownloadAll")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnIsEnabledRemote = MyBase.Columns("IsEnabledRemote")
            Me.columnParentServerIP = MyBase.Columns("ParentServerIP")
            Me.columnParentServerPort = MyBase.Columns("ParentServerPort")
            Me.columnParentDatabaseName = MyBase.Columns("ParentDatabaseName")
            Me.columnIsOnline = MyBase.Columns("IsOnline")
            Me.columnIsPOSServer = MyBase.Columns("IsPOSServer")
            Me.columnPOSDatabaseInstance = MyBase.Columns("POSDatabaseInstance")
            Me.columnPOSDatabaseName = MyBase.Columns("POSDatabaseName")
            Me.columnPOSDatabaseUserName = MyBase.Columns("POSDatabaseUserName")
            Me.columnPOSDatabasePassword = MyBase.Columns("POSDatabasePassword")
            Me.columnParamValue = MyBase.Columns("ParamValue")
            Me.columniCenterClientSocketParamValue = MyBase.Columns("iCenterClientSocketParamValue")
            Me.columnProductSerialKey = MyBase.Columns("ProductSerialKey")
            Me.columnProductCoverSerialKey = MyBase.Columns("ProductCoverSerialKey")
            Me.columnProductCoverExpiryDate = MyBase.Columns("ProductCoverExpiryDate")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnProgramName = MyBase.Columns("ProgramName")
            Me.columnProgramParamValue = MyBase.Columns("ProgramParamValue")
            Me.columnIsEnableEInvoiceMYS = MyBase.Columns("IsEnableEInvoiceMYS")
            Me.columnEInvoiceMYSEffectiveFromDate = MyBase.Columns("EInvoiceMYSEffectiveFromDate")
            Me.columnEInvoiceMYSEffectiveToDate = MyBase.Columns("EInvoiceMYSEffectiveToDate")
        End Sub
        
    End Class
    
End Class

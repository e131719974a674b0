Option Strict Off
Option Explicit On

Partial Public Class ims22500AcSVTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSVTFillingMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSVTFillingMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_PerKG_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_PerKG_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_AdVolerum_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_AdVolerum_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_AdVolerum_TaxableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_AdVolerum_TaxableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_AdVolerum_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_AdVolerum_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18b_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18b_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18b_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18b_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18b_3_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18b_3_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18b_3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18b_3_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18b_3_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18b_3_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclarationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclarantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclarantIdentityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarantIdentityNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclarantDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarantDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclarantPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarantPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_B1_08_TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_B1_08_TotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_B1_09_TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_B1_09_TotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_B1_10_TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_B1_10_TotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_B1_TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_B1_TotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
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
        Public ReadOnly Property AcJournalEntryMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcJournalEntryMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSVTFillingProfileDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSVTFillingProfileDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FillingDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FillingDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FillingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18c3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_13_bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_13_b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_13_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_13_c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_13A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11d_SV8_TaxableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11d_SV8_TaxableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11d_SV8_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11d_SV8_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_13_dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_13_d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18c1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18c2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_18eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_18e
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSVTFillingMRow
            Get
                Return CType(Me.Rows(index),AcSVTFillingMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSVTFillingMRow(ByVal row As AcSVTFillingMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSVTFillingMRow( _
                    ByVal AcSVTFillingMID As String,  _
                    ByVal AcSVTFillingMDesc As String,  _
                    ByVal AcSVTFillingProfileID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsSubmit As String,  _
                    ByVal IsRevisedCopy As String,  _
                    ByVal TaxSVTRegistrationNo As String,  _
                    ByVal CompanyName As String,  _
                    ByVal TaxableDateFrom As Date,  _
                    ByVal TaxableDateTo As Date,  _
                    ByVal ReturnAndPaymentDueDate As Date,  _
                    ByVal SST02_11a_SL5_TaxableAmount As Decimal,  _
                    ByVal SST02_11a_SL5_TaxAmount As Decimal,  _
                    ByVal SST02_11b_SL10_TaxableAmount As Decimal,  _
                    ByVal SST02_11b_SL10_TaxAmount As Decimal,  _
                    ByVal SST02_11c_SV6_TaxableAmount As Decimal,  _
                    ByVal SST02_11c_SV6_TaxAmount As Decimal,  _
                    ByVal SST02_11e_SVT_Unit As Integer,  _
                    ByVal SST02_11e_SVT_TaxAmount As Decimal,  _
                    ByVal SST02_12 As Decimal,  _
                    ByVal SST02_14 As Decimal,  _
                    ByVal SST02_15_PenaltyRate As Decimal,  _
                    ByVal SST02_15 As Decimal,  _
                    ByVal SST02_16 As Decimal,  _
                    ByVal SST02_17_PerLitre_Amount As Decimal,  _
                    ByVal SST02_17_PerLitre_TaxableAmount As Decimal,  _
                    ByVal SST02_17_PerLitre_TaxAmount As Decimal,  _
                    ByVal SST02_17_PerKG_Amount As Decimal,  _
                    ByVal SST02_17_PerKG_TaxableAmount As Decimal,  _
                    ByVal SST02_17_PerKG_TaxAmount As Decimal,  _
                    ByVal SST02_17_AdVolerum_Rate As Decimal,  _
                    ByVal SST02_17_AdVolerum_TaxableAmount As Decimal,  _
                    ByVal SST02_17_AdVolerum_TaxAmount As Decimal,  _
                    ByVal SST02_18a As Decimal,  _
                    ByVal SST02_18b_1 As Decimal,  _
                    ByVal SST02_18b_2 As Decimal,  _
                    ByVal SST02_18b_3_1 As Decimal,  _
                    ByVal SST02_18b_3_2 As Decimal,  _
                    ByVal SST02_18b_3_3 As Decimal,  _
                    ByVal SST02_19 As Decimal,  _
                    ByVal SST02_20 As Decimal,  _
                    ByVal SST02_21 As Decimal,  _
                    ByVal DeclarationDate As Date,  _
                    ByVal DeclarantName As String,  _
                    ByVal DeclarantIdentityNumber As String,  _
                    ByVal DeclarantDesignation As String,  _
                    ByVal DeclarantPhoneNo As String,  _
                    ByVal SST02_B1_08_TotalAmount As Decimal,  _
                    ByVal SST02_B1_09_TotalAmount As Decimal,  _
                    ByVal SST02_B1_10_TotalAmount As Decimal,  _
                    ByVal SST02_B1_TotalAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcJournalEntryMID As String,  _
                    ByVal AcSVTFillingProfileDesc As String,  _
                    ByVal FillingDateFrom As Date,  _
                    ByVal FillingDateTo As Date,  _
                    ByVal FillingStatus As String,  _
                    ByVal SST02_18c3 As Decimal,  _
                    ByVal SST02_13_b As Decimal,  _
                    ByVal SST02_13_c As Decimal,  _
                    ByVal SST02_13A As Decimal,  _
                    ByVal SST02_13 As Decimal,  _
                    ByVal SST02_11d_SV8_TaxableAmount As Decimal,  _
                    ByVal SST02_11d_SV8_TaxAmount As Decimal,  _
                    ByVal SST02_13_d As Decimal,  _
                    ByVal SST02_18c1 As Decimal,  _
                    ByVal SST02_18c2 As Decimal,  _
                    ByVal SST02_18d As Decimal,  _
                    ByVal SST02_18e As Decimal) As AcSVTFillingMRow
            Dim rowAcSVTFillingMRow As AcSVTFillingMRow = CType(Me.NewRow,AcSVTFillingMRow)
            Dim columnValuesArray() As Object = New Object() {AcSVTFillingMID, AcSVTFillingMDesc, AcSVTFillingProfileID, AcCompanyID, IsSubmit, IsRevisedCopy, TaxSVTRegistrationNo, CompanyName, TaxableDateFrom, TaxableDateTo, ReturnAndPaymentDueDate, SST02_11a_SL5_TaxableAmount, SST02_11a_SL5_TaxAmount, SST02_11b_SL10_TaxableAmount, SST02_11b_SL10_TaxAmount, SST02_11c_SV6_TaxableAmount, SST02_11c_SV6_TaxAmount, SST02_11e_SVT_Unit, SST02_11e_SVT_TaxAmount, SST02_12, SST02_14, SST02_15_PenaltyRate, SST02_15, SST02_16, SST02_17_PerLitre_Amount, SST02_17_PerLitre_TaxableAmount, SST02_17_PerLitre_TaxAmount, SST02_17_PerKG_Amount, SST02_17_PerKG_TaxableAmount, SST02_17_PerKG_TaxAmount, SST02_17_AdVolerum_Rate, SST02_17_AdVolerum_TaxableAmount, SST02_17_AdVolerum_TaxAmount, SST02_18a, SST02_18b_1, SST02_18b_2, SST02_18b_3_1, SST02_18b_3_2, SST02_18b_3_3, SST02_19, SST02_20, SST02_21, DeclarationDate, DeclarantName, DeclarantIdentityNumber, DeclarantDesignation, DeclarantPhoneNo, SST02_B1_08_TotalAmount, SST02_B1_09_TotalAmount, SST02_B1_10_TotalAmount, SST02_B1_TotalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcJournalEntryMID, AcSVTFillingProfileDesc, FillingDateFrom, FillingDateTo, FillingStatus, SST02_18c3, SST02_13_b, SST02_13_c, SST02_13A, SST02_13, SST02_11d_SV8_TaxableAmount, SST02_11d_SV8_TaxAmount, SST02_13_d, SST02_18c1, SST02_18c2, SST02_18d, SST02_18e}
            rowAcSVTFillingMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSVTFillingMRow)
            Return rowAcSVTFillingMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSVTFillingMID(ByVal AcSVTFillingMID As String) As AcSVTFillingMRow
            Return CType(Me.Rows.Find(New Object() {AcSVTFillingMID}),AcSVTFillingMRow)
        End Function
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22290AcGSTFillingSGPMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGSTFillingSGPMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGSTFillingSGPMRow)
        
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
        Public ReadOnly Property AcGSTFillingProfileDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGSTFillingProfileDesc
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
        Public ReadOnly Property AcJournalEntryMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcJournalEntryMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_is15TrueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_is15True
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_is16TrueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_is16True
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_is17TrueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_is17True
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_is14TrueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_is14True
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_declare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_declare1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_declare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_declare2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp1BadDebtRecoveryChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp1BadDebtRecoveryChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp1PriorToRegChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp1PriorToRegChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp1OtherReasonChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp1OtherReasonChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp1OtherReasonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp1OtherReasons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp2TouristRefundChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp2TouristRefundChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp2AppvBadDebtReliefChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp2AppvBadDebtReliefChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp2CreditNotesChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp2CreditNotesChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp2OtherReasonsChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp2OtherReasonsChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp2OtherReasonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp2OtherReasons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp3CreditNotesChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp3CreditNotesChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp3OtherReasonsChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp3OtherReasonsChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grp3OtherReasonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp3OtherReasons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAsrSubmissionAckNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAsrSubmissionAckNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_10ChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_10Chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_11ChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_11Chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTF5_12ChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_12Chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistrationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGSTFillingSGPMRow
            Get
                Return CType(Me.Rows(index),AcGSTFillingSGPMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGSTFillingSGPMRow(ByVal row As AcGSTFillingSGPMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGSTFillingSGPMRow( _
                    ByVal AcGSTFillingSGPMID As String,  _
                    ByVal AcGSTFillingSGPMDesc As String,  _
                    ByVal AcGSTFillingProfileID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsSubmit As String,  _
                    ByVal TaxGstRegistrationNo As String,  _
                    ByVal CompanyName As String,  _
                    ByVal TaxableDateFrom As Date,  _
                    ByVal TaxableDateTo As Date,  _
                    ByVal GSTF5_01 As Decimal,  _
                    ByVal GSTF5_02 As Decimal,  _
                    ByVal GSTF5_03 As Decimal,  _
                    ByVal GSTF5_04 As Decimal,  _
                    ByVal GSTF5_05 As Decimal,  _
                    ByVal GSTF5_06 As Decimal,  _
                    ByVal GSTF5_07 As Decimal,  _
                    ByVal GSTF5_08 As Decimal,  _
                    ByVal GSTF5_09 As Decimal,  _
                    ByVal GSTF5_10 As Decimal,  _
                    ByVal GSTF5_11 As Decimal,  _
                    ByVal GSTF5_12 As Decimal,  _
                    ByVal GSTF5_13 As Decimal,  _
                    ByVal DeclarantName As String,  _
                    ByVal DeclarantID As String,  _
                    ByVal Designation As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactNumber As String,  _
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
                    ByVal AcGSTFillingProfileDesc As String,  _
                    ByVal FillingDateFrom As Date,  _
                    ByVal FillingDateTo As Date,  _
                    ByVal FillingStatus As String,  _
                    ByVal AcJournalEntryMID As String,  _
                    ByVal GSTF5_is15True As String,  _
                    ByVal GSTF5_is16True As String,  _
                    ByVal GSTF5_is17True As String,  _
                    ByVal GSTF5_is14True As String,  _
                    ByVal GSTF5_14 As Decimal,  _
                    ByVal GSTF5_15 As Decimal,  _
                    ByVal GSTF5_16 As Decimal,  _
                    ByVal GSTF5_17 As Decimal,  _
                    ByVal GSTF5_18 As Decimal,  _
                    ByVal GSTF5_19 As Decimal,  _
                    ByVal GSTF5_20 As Decimal,  _
                    ByVal GSTF5_21 As Decimal,  _
                    ByVal GSTF5_declare1 As String,  _
                    ByVal GSTF5_declare2 As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal grp1BadDebtRecoveryChk As String,  _
                    ByVal grp1PriorToRegChk As String,  _
                    ByVal grp1OtherReasonChk As String,  _
                    ByVal grp1OtherReasons As String,  _
                    ByVal grp2TouristRefundChk As String,  _
                    ByVal grp2AppvBadDebtReliefChk As String,  _
                    ByVal grp2CreditNotesChk As String,  _
                    ByVal grp2OtherReasonsChk As String,  _
                    ByVal grp2OtherReasons As String,  _
                    ByVal grp3CreditNotesChk As String,  _
                    ByVal grp3OtherReasonsChk As String,  _
                    ByVal grp3OtherReasons As String,  _
                    ByVal AcAsrSubmissionAckNo As String,  _
                    ByVal GSTF5_10Chk As String,  _
                    ByVal GSTF5_11Chk As String,  _
                    ByVal GSTF5_12Chk As String,  _
                    ByVal RegistrationNo As String) As AcGSTFillingSGPMRow
            Dim rowAcGSTFillingSGPMRow As AcGSTFillingSGPMRow = CType(Me.NewRow,AcGSTFillingSGPMRow)
            Dim columnValuesArray() As Object = New Object() {AcGSTFillingSGPMID, AcGSTFillingSGPMDesc, AcGSTFillingProfileID, AcCompanyID, IsSubmit, TaxGstRegistrationNo, CompanyName, TaxableDateFrom, TaxableDateTo, GSTF5_01, GSTF5_02, GSTF5_03, GSTF5_04, GSTF5_05, GSTF5_06, GSTF5_07, GSTF5_08, GSTF5_09, GSTF5_10, GSTF5_11, GSTF5_12, GSTF5_13, DeclarantName, DeclarantID, Designation, ContactPerson, ContactNumber, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcGSTFillingProfileDesc, FillingDateFrom, FillingDateTo, FillingStatus, AcJournalEntryMID, GSTF5_is15True, GSTF5_is16True, GSTF5_is17True, GSTF5_is14True, GSTF5_14, GSTF5_15, GSTF5_16, GSTF5_17, GSTF5_18, GSTF5_19, GSTF5_20, GSTF5_21, GSTF5_declare1, GSTF5_declare2, ContactEmail, grp1BadDebtRecoveryChk, grp1PriorToRegChk, grp1OtherReasonChk, grp1OtherReasons, grp2TouristRefundChk, grp2AppvBadDebtReliefChk, grp2CreditNotesChk, grp2OtherReasonsChk, grp2OtherReasons, grp3CreditNotesChk, grp3OtherReasonsChk, grp3OtherReasons, AcAsrSubmissionAckNo, GSTF5_10Chk, GSTF5_11Chk, GSTF5_12Chk, RegistrationNo}
            rowAcGSTFillingSGPMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGSTFillingSGPMRow)
            Return rowAcGSTFillingSGPMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGSTFillingSGPMID(ByVal AcGSTFillingSGPMID As String) As AcGSTFillingSGPMRow
            Return CType(Me.Rows.Find(New Object() {AcGSTFillingSGPMID}),AcGSTFillingSGPMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGSTFillingSGPMDataTable = CType(MyBase.Clone,AcGSTFillingSGPMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGSTFillingSGPMDataTable()
        End Function
        
    End Class
    
End Class

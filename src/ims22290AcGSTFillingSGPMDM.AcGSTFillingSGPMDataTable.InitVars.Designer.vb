Option Strict Off
Option Explicit On

Partial Public Class ims22290AcGSTFillingSGPMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGSTFillingSGPMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGSTFillingSGPMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGSTFillingSGPMID = MyBase.Columns("AcGSTFillingSGPMID")
            Me.columnAcGSTFillingSGPMDesc = MyBase.Columns("AcGSTFillingSGPMDesc")
            Me.columnAcGSTFillingProfileID = MyBase.Columns("AcGSTFillingProfileID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsSubmit = MyBase.Columns("IsSubmit")
            Me.columnTaxGstRegistrationNo = MyBase.Columns("TaxGstRegistrationNo")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnTaxableDateFrom = MyBase.Columns("TaxableDateFrom")
            Me.columnTaxableDateTo = MyBase.Columns("TaxableDateTo")
            Me.columnGSTF5_01 = MyBase.Columns("GSTF5_01")
            Me.columnGSTF5_02 = MyBase.Columns("GSTF5_02")
            Me.columnGSTF5_03 = MyBase.Columns("GSTF5_03")
            Me.columnGSTF5_04 = MyBase.Columns("GSTF5_04")
            Me.columnGSTF5_05 = MyBase.Columns("GSTF5_05")
            Me.columnGSTF5_06 = MyBase.Columns("GSTF5_06")
            Me.columnGSTF5_07 = MyBase.Columns("GSTF5_07")
            Me.columnGSTF5_08 = MyBase.Columns("GSTF5_08")
            Me.columnGSTF5_09 = MyBase.Columns("GSTF5_09")
            Me.columnGSTF5_10 = MyBase.Columns("GSTF5_10")
            Me.columnGSTF5_11 = MyBase.Columns("GSTF5_11")
            Me.columnGSTF5_12 = MyBase.Columns("GSTF5_12")
            Me.columnGSTF5_13 = MyBase.Columns("GSTF5_13")
            Me.columnDeclarantName = MyBase.Columns("DeclarantName")
            Me.columnDeclarantID = MyBase.Columns("DeclarantID")
            Me.columnDesignation = MyBase.Columns("Designation")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactNumber = MyBase.Columns("ContactNumber")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcGSTFillingProfileDesc = MyBase.Columns("AcGSTFillingProfileDesc")
            Me.columnFillingDateFrom = MyBase.Columns("FillingDateFrom")
            Me.columnFillingDateTo = MyBase.Columns("FillingDateTo")
            Me.columnFillingStatus = MyBase.Columns("FillingStatus")
            Me.columnAcJournalEntryMID = MyBase.Columns("AcJournalEntryMID")
            Me.columnGSTF5_is15True = MyBase.Columns("GSTF5_is15True")
            Me.columnGSTF5_is16True = MyBase.Columns("GSTF5_is16True")
            Me.columnGSTF5_is17True = MyBase.Columns("GSTF5_is17True")
            Me.columnGSTF5_is14True = MyBase.Columns("GSTF5_is14True")
            Me.columnGSTF5_14 = MyBase.Columns("GSTF5_14")
            Me.columnGSTF5_15 = MyBase.Columns("GSTF5_15")
            Me.columnGSTF5_16 = MyBase.Columns("GSTF5_16")
            Me.columnGSTF5_17 = MyBase.Columns("GSTF5_17")
            Me.columnGSTF5_18 = MyBase.Columns("GSTF5_18")
            Me.columnGSTF5_19 = MyBase.Columns("GSTF5_19")
            Me.columnGSTF5_20 = MyBase.Columns("GSTF5_20")
            Me.columnGSTF5_21 = MyBase.Columns("GSTF5_21")
            Me.columnGSTF5_declare1 = MyBase.Columns("GSTF5_declare1")
            Me.columnGSTF5_declare2 = MyBase.Columns("GSTF5_declare2")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columngrp1BadDebtRecoveryChk = MyBase.Columns("grp1BadDebtRecoveryChk")
            Me.columngrp1PriorToRegChk = MyBase.Columns("grp1PriorToRegChk")
            Me.columngrp1OtherReasonChk = MyBase.Columns("grp1OtherReasonChk")
            Me.columngrp1OtherReasons = MyBase.Columns("grp1OtherReasons")
            Me.columngrp2TouristRefundChk = MyBase.Columns("grp2TouristRefundChk")
            Me.columngrp2AppvBadDebtReliefChk = MyBase.Columns("grp2AppvBadDebtReliefChk")
            Me.columngrp2CreditNotesChk = MyBase.Columns("grp2CreditNotesChk")
            Me.columngrp2OtherReasonsChk = MyBase.Columns("grp2OtherReasonsChk")
            Me.columngrp2OtherReasons = MyBase.Columns("grp2OtherReasons")
            Me.columngrp3CreditNotesChk = MyBase.Columns("grp3CreditNotesChk")
            Me.columngrp3OtherReasonsChk = MyBase.Columns("grp3OtherReasonsChk")
            Me.columngrp3OtherReasons = MyBase.Columns("grp3OtherReasons")
            Me.columnAcAsrSubmissionAckNo = MyBase.Columns("AcAsrSubmissionAckNo")
            Me.columnGSTF5_10Chk = MyBase.Columns("GSTF5_10Chk")
            Me.columnGSTF5_11Chk = MyBase.Columns("GSTF5_11Chk")
            Me.columnGSTF5_12Chk = MyBase.Columns("GSTF5_12Chk")
            Me.columnRegistrationNo = MyBase.Columns("RegistrationNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGSTFillingSGPMID = New Global.System.Data.DataColumn("AcGSTFillingSGPMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingSGPMID)
            Me.columnAcGSTFillingSGPMDesc = New Global.System.Data.DataColumn("AcGSTFillingSGPMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingSGPMDesc)
            Me.columnAcGSTFillingProfileID = New Global.System.Data.DataColumn("AcGSTFillingProfileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingProfileID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsSubmit = New Global.System.Data.DataColumn("IsSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSubmit)
            Me.columnTaxGstRegistrationNo = New Global.System.Data.DataColumn("TaxGstRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGstRegistrationNo)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnTaxableDateFrom = New Global.System.Data.DataColumn("TaxableDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableDateFrom)
            Me.columnTaxableDateTo = New Global.System.Data.DataColumn("TaxableDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableDateTo)
            Me.columnGSTF5_01 = New Global.System.Data.DataColumn("GSTF5_01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_01)
            Me.columnGSTF5_02 = New Global.System.Data.DataColumn("GSTF5_02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_02)
            Me.columnGSTF5_03 = New Global.System.Data.DataColumn("GSTF5_03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_03)
            Me.columnGSTF5_04 = New Global.System.Data.DataColumn("GSTF5_04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_04)
            Me.columnGSTF5_05 = New Global.System.Data.DataColumn("GSTF5_05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_05)
            Me.columnGSTF5_06 = New Global.System.Data.DataColumn("GSTF5_06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_06)
            Me.columnGSTF5_07 = New Global.System.Data.DataColumn("GSTF5_07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_07)
            Me.columnGSTF5_08 = New Global.System.Data.DataColumn("GSTF5_08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_08)
            Me.columnGSTF5_09 = New Global.System.Data.DataColumn("GSTF5_09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_09)
            Me.columnGSTF5_10 = New Global.System.Data.DataColumn("GSTF5_10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_10)
            Me.columnGSTF5_11 = New Global.System.Data.DataColumn("GSTF5_11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_11)
            Me.columnGSTF5_12 = New Global.System.Data.DataColumn("GSTF5_12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_12)
            Me.columnGSTF5_13 = New Global.System.Data.DataColumn("GSTF5_13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_13)
            Me.columnDeclarantName = New Global.System.Data.DataColumn("DeclarantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarantName)
            Me.columnDeclarantID = New Global.System.Data.DataColumn("DeclarantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarantID)
            Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignation)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactNumber = New Global.System.Data.DataColumn("ContactNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNumber)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcGSTFillingProfileDesc = New Global.System.Data.DataColumn("AcGSTFillingProfileDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingProfileDesc)
            Me.columnFillingDateFrom = New Global.System.Data.DataColumn("FillingDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingDateFrom)
            Me.columnFillingDateTo = New Global.System.Data.DataColumn("FillingDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingDateTo)
            Me.columnFillingStatus = New Global.System.Data.DataColumn("FillingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingStatus)
            Me.columnAcJournalEntryMID = New Global.System.Data.DataColumn("AcJournalEntryMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcJournalEntryMID)
            Me.columnGSTF5_is15True = New Global.System.Data.DataColumn("GSTF5_is15True", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_is15True)
            Me.columnGSTF5_is16True = New Global.System.Data.DataColumn("GSTF5_is16True", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_is16True)
            Me.columnGSTF5_is17True = New Global.System.Data.DataColumn("GSTF5_is17True", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_is17True)
            Me.columnGSTF5_is14True = New Global.System.Data.DataColumn("GSTF5_is14True", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_is14True)
            Me.columnGSTF5_14 = New Global.System.Data.DataColumn("GSTF5_14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_14)
            Me.columnGSTF5_15 = New Global.System.Data.DataColumn("GSTF5_15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_15)
            Me.columnGSTF5_16 = New Global.System.Data.DataColumn("GSTF5_16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_16)
            Me.columnGSTF5_17 = New Global.System.Data.DataColumn("GSTF5_17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_17)
            Me.columnGSTF5_18 = New Global.System.Data.DataColumn("GSTF5_18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_18)
            Me.columnGSTF5_19 = New Global.System.Data.DataColumn("GSTF5_19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_19)
            Me.columnGSTF5_20 = New Global.System.Data.DataColumn("GSTF5_20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_20)
            Me.columnGSTF5_21 = New Global.System.Data.DataColumn("GSTF5_21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_21)
            Me.columnGSTF5_declare1 = New Global.System.Data.DataColumn("GSTF5_declare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_declare1)
            Me.columnGSTF5_declare2 = New Global.System.Data.DataColumn("GSTF5_declare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_declare2)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columngrp1BadDebtRecoveryChk = New Global.System.Data.DataColumn("grp1BadDebtRecoveryChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp1BadDebtRecoveryChk)
            Me.columngrp1PriorToRegChk = New Global.System.Data.DataColumn("grp1PriorToRegChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp1PriorToRegChk)
            Me.columngrp1OtherReasonChk = New Global.System.Data.DataColumn("grp1OtherReasonChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp1OtherReasonChk)
            Me.columngrp1OtherReasons = New Global.System.Data.DataColumn("grp1OtherReasons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp1OtherReasons)
            Me.columngrp2TouristRefundChk = New Global.System.Data.DataColumn("grp2TouristRefundChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp2TouristRefundChk)
            Me.columngrp2AppvBadDebtReliefChk = New Global.System.Data.DataColumn("grp2AppvBadDebtReliefChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp2AppvBadDebtReliefChk)
            Me.columngrp2CreditNotesChk = New Global.System.Data.DataColumn("grp2CreditNotesChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp2CreditNotesChk)
            Me.columngrp2OtherReasonsChk = New Global.System.Data.DataColumn("grp2OtherReasonsChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp2OtherReasonsChk)
            Me.columngrp2OtherReasons = New Global.System.Data.DataColumn("grp2OtherReasons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp2OtherReasons)
            Me.columngrp3CreditNotesChk = New Global.System.Data.DataColumn("grp3CreditNotesChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp3CreditNotesChk)
            Me.columngrp3OtherReasonsChk = New Global.System.Data.DataColumn("grp3OtherReasonsChk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp3OtherReasonsChk)
            Me.columngrp3OtherReasons = New Global.System.Data.DataColumn("grp3OtherReasons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp3OtherReasons)
            Me.columnAcAsrSubmissionAckNo = New Global.System.Data.DataColumn("AcAsrSubmissionAckNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAsrSubmissionAckNo)
            Me.columnGSTF5_10Chk = New Global.System.Data.DataColumn("GSTF5_10Chk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_10Chk)
            Me.columnGSTF5_11Chk = New Global.System.Data.DataColumn("GSTF5_11Chk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_11Chk)
            Me.columnGSTF5_12Chk = New Global.System.Data.DataColumn("GSTF5_12Chk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_12Chk)
            Me.columnRegistrationNo = New Global.System.Data.DataColumn("RegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcGSTFillingSGPM", New Global.System.Data.DataColumn() {Me.columnAcGSTFillingSGPMID}, true))
            Me.columnAcGSTFillingSGPMID.AllowDBNull = false
            Me.columnAcGSTFillingSGPMID.Unique = true
            Me.columnAcGSTFillingSGPMID.Caption = "GST Filing Number"
            Me.columnAcGSTFillingSGPMID.MaxLength = 20
            Me.columnAcGSTFillingSGPMDesc.AllowDBNull = false
            Me.columnAcGSTFillingSGPMDesc.Caption = "Description"
            Me.columnAcGSTFillingSGPMDesc.MaxLength = 100
            Me.columnAcGSTFillingProfileID.AllowDBNull = false
            Me.columnAcGSTFillingProfileID.Caption = "Profile ID"
            Me.columnAcGSTFillingProfileID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsSubmit.AllowDBNull = false
            Me.columnIsSubmit.Caption = "COPY of"
            Me.columnIsSubmit.MaxLength = 1
            Me.columnTaxGstRegistrationNo.AllowDBNull = false
            Me.columnTaxGstRegistrationNo.Caption = "Gst Registration Number"
            Me.columnTaxGstRegistrationNo.MaxLength = 40
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.Caption = "Company Name"
            Me.columnCompanyName.MaxLength = 100
            Me.columnTaxableDateFrom.AllowDBNull = false
            Me.columnTaxableDateFrom.Caption = "Taxable Date From"
            Me.columnTaxableDateTo.AllowDBNull = false
            Me.columnTaxableDateTo.Caption = "Taxable Date To"
            Me.columnGSTF5_01.AllowDBNull = false
            Me.columnGSTF5_02.AllowDBNull = false
            Me.columnGSTF5_03.AllowDBNull = false
            Me.columnGSTF5_04.AllowDBNull = false
            Me.columnGSTF5_05.AllowDBNull = false
            Me.columnGSTF5_06.AllowDBNull = false
            Me.columnGSTF5_07.AllowDBNull = false
            Me.columnGSTF5_08.AllowDBNull = false
            Me.columnGSTF5_09.AllowDBNull = false
            Me.columnGSTF5_10.AllowDBNull = false
            Me.columnGSTF5_11.AllowDBNull = false
            Me.columnGSTF5_12.AllowDBNull = false
            Me.columnGSTF5_13.AllowDBNull = false
            Me.columnDeclarantName.Caption = "Declarant Name"
            Me.columnDeclarantName.MaxLength = 100
            Me.columnDeclarantID.Caption = "Declarant ID"
            Me.columnDeclarantID.MaxLength = 100
            Me.columnDesignation.MaxLength = 100
            Me.columnContactPerson.Caption = "Contact Person"
            Me.columnContactPerson.MaxLength = 100
            Me.columnContactNumber.Caption = "Contact Number"
            Me.columnContactNumber.MaxLength = 100
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Document Note"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcGSTFillingProfileDesc.AllowDBNull = false
            Me.columnAcGSTFillingProfileDesc.ReadOnly = true
            Me.columnAcGSTFillingProfileDesc.Caption = "Profile Description"
            Me.columnAcGSTFillingProfileDesc.MaxLength = 100
            Me.columnFillingDateFrom.AllowDBNull = false
            Me.columnFillingDateFrom.ReadOnly = true
            Me.columnFillingDateFrom.Caption = "Filing Date From"
            Me.columnFillingDateTo.AllowDBNull = false
            Me.columnFillingDateTo.ReadOnly = true
            Me.columnFillingDateTo.Caption = "Filing Date To"
            Me.columnFillingStatus.AllowDBNull = false
            Me.columnFillingStatus.ReadOnly = true
            Me.columnFillingStatus.Caption = "Filing Status"
            Me.columnFillingStatus.MaxLength = 20
            Me.columnAcJournalEntryMID.Caption = "Journal Entry ID"
            Me.columnAcJournalEntryMID.MaxLength = 20
            Me.columnGSTF5_is15True.MaxLength = 1
            Me.columnGSTF5_is16True.MaxLength = 1
            Me.columnGSTF5_is17True.MaxLength = 1
            Me.columnGSTF5_is14True.Caption = "GSTF5_14"
            Me.columnGSTF5_is14True.MaxLength = 1
            Me.columnGSTF5_declare1.MaxLength = 1
            Me.columnGSTF5_declare2.MaxLength = 1
            Me.columnContactEmail.MaxLength = 100
            Me.columngrp1BadDebtRecoveryChk.MaxLength = 1
            Me.columngrp1PriorToRegChk.MaxLength = 1
            Me.columngrp1OtherReasonChk.MaxLength = 1
            Me.columngrp1OtherReasons.MaxLength = 200
            Me.columngrp2TouristRefundChk.MaxLength = 1
            Me.columngrp2AppvBadDebtReliefChk.MaxLength = 1
            Me.columngrp2CreditNotesChk.MaxLength = 1
            Me.columngrp2OtherReasonsChk.MaxLength = 1
            Me.columngrp2OtherReasons.MaxLength = 200
            Me.columngrp3CreditNotesChk.MaxLength = 1
            Me.columngrp3OtherReasonsChk.MaxLength = 1
            Me.columngrp3OtherReasons.MaxLength = 200
            Me.columnAcAsrSubmissionAckNo.MaxLength = 50
            Me.columnGSTF5_10Chk.MaxLength = 1
            Me.columnGSTF5_11Chk.MaxLength = 1
            Me.columnGSTF5_12Chk.MaxLength = 1
            Me.columnRegistrationNo.Caption = "Business Registration No (BRN)"
            Me.columnRegistrationNo.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGSTFillingSGPMRow() As AcGSTFillingSGPMRow
            Return CType(Me.NewRow,AcGSTFillingSGPMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGSTFillingSGPMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGSTFillingSGPMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGSTFillingSGPMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingSGPMRowChanged(Me, New AcGSTFillingSGPMRowChangeEvent(CType(e.Row,AcGSTFillingSGPMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGSTFillingSGPMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingSGPMRowChanging(Me, New AcGSTFillingSGPMRowChangeEvent(CType(e.Row,AcGSTFillingSGPMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGSTFillingSGPMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingSGPMRowDeleted(Me, New AcGSTFillingSGPMRowChangeEvent(CType(e.Row,AcGSTFillingSGPMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22500AcSVTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSVTFillingMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSVTFillingMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSVTFillingMID = New Global.System.Data.DataColumn("AcSVTFillingMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSVTFillingMID)
            Me.columnAcSVTFillingMDesc = New Global.System.Data.DataColumn("AcSVTFillingMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSVTFillingMDesc)
            Me.columnAcSVTFillingProfileID = New Global.System.Data.DataColumn("AcSVTFillingProfileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSVTFillingProfileID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsSubmit = New Global.System.Data.DataColumn("IsSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSubmit)
            Me.columnIsRevisedCopy = New Global.System.Data.DataColumn("IsRevisedCopy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRevisedCopy)
            Me.columnTaxSVTRegistrationNo = New Global.System.Data.DataColumn("TaxSVTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSVTRegistrationNo)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnTaxableDateFrom = New Global.System.Data.DataColumn("TaxableDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableDateFrom)
            Me.columnTaxableDateTo = New Global.System.Data.DataColumn("TaxableDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableDateTo)
            Me.columnReturnAndPaymentDueDate = New Global.System.Data.DataColumn("ReturnAndPaymentDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnAndPaymentDueDate)
            Me.columnSST02_11a_SL5_TaxableAmount = New Global.System.Data.DataColumn("SST02_11a_SL5_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11a_SL5_TaxableAmount)
            Me.columnSST02_11a_SL5_TaxAmount = New Global.System.Data.DataColumn("SST02_11a_SL5_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11a_SL5_TaxAmount)
            Me.columnSST02_11b_SL10_TaxableAmount = New Global.System.Data.DataColumn("SST02_11b_SL10_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11b_SL10_TaxableAmount)
            Me.columnSST02_11b_SL10_TaxAmount = New Global.System.Data.DataColumn("SST02_11b_SL10_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11b_SL10_TaxAmount)
            Me.columnSST02_11c_SV6_TaxableAmount = New Global.System.Data.DataColumn("SST02_11c_SV6_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11c_SV6_TaxableAmount)
            Me.columnSST02_11c_SV6_TaxAmount = New Global.System.Data.DataColumn("SST02_11c_SV6_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11c_SV6_TaxAmount)
            Me.columnSST02_11e_SVT_Unit = New Global.System.Data.DataColumn("SST02_11e_SVT_Unit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11e_SVT_Unit)
            Me.columnSST02_11e_SVT_TaxAmount = New Global.System.Data.DataColumn("SST02_11e_SVT_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11e_SVT_TaxAmount)
            Me.columnSST02_12 = New Global.System.Data.DataColumn("SST02_12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_12)
            Me.columnSST02_14 = New Global.System.Data.DataColumn("SST02_14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_14)
            Me.columnSST02_15_PenaltyRate = New Global.System.Data.DataColumn("SST02_15_PenaltyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_15_PenaltyRate)
            Me.columnSST02_15 = New Global.System.Data.DataColumn("SST02_15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_15)
            Me.columnSST02_16 = New Global.System.Data.DataColumn("SST02_16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_16)
            Me.columnSST02_17_PerLitre_Amount = New Global.System.Data.DataColumn("SST02_17_PerLitre_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_PerLitre_Amount)
            Me.columnSST02_17_PerLitre_TaxableAmount = New Global.System.Data.DataColumn("SST02_17_PerLitre_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_PerLitre_TaxableAmount)
            Me.columnSST02_17_PerLitre_TaxAmount = New Global.System.Data.DataColumn("SST02_17_PerLitre_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_PerLitre_TaxAmount)
            Me.columnSST02_17_PerKG_Amount = New Global.System.Data.DataColumn("SST02_17_PerKG_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_PerKG_Amount)
            Me.columnSST02_17_PerKG_TaxableAmount = New Global.System.Data.DataColumn("SST02_17_PerKG_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_PerKG_TaxableAmount)
            Me.columnSST02_17_PerKG_TaxAmount = New Global.System.Data.DataColumn("SST02_17_PerKG_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_PerKG_TaxAmount)
            Me.columnSST02_17_AdVolerum_Rate = New Global.System.Data.DataColumn("SST02_17_AdVolerum_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_AdVolerum_Rate)
            Me.columnSST02_17_AdVolerum_TaxableAmount = New Global.System.Data.DataColumn("SST02_17_AdVolerum_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_AdVolerum_TaxableAmount)
            Me.columnSST02_17_AdVolerum_TaxAmount = New Global.System.Data.DataColumn("SST02_17_AdVolerum_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_17_AdVolerum_TaxAmount)
            Me.columnSST02_18a = New Global.System.Data.DataColumn("SST02_18a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18a)
            Me.columnSST02_18b_1 = New Global.System.Data.DataColumn("SST02_18b_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18b_1)
            Me.columnSST02_18b_2 = New Global.System.Data.DataColumn("SST02_18b_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18b_2)
            Me.columnSST02_18b_3_1 = New Global.System.Data.DataColumn("SST02_18b_3_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18b_3_1)
            Me.columnSST02_18b_3_2 = New Global.System.Data.DataColumn("SST02_18b_3_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18b_3_2)
            Me.columnSST02_18b_3_3 = New Global.System.Data.DataColumn("SST02_18b_3_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18b_3_3)
            Me.columnSST02_19 = New Global.System.Data.DataColumn("SST02_19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_19)
            Me.columnSST02_20 = New Global.System.Data.DataColumn("SST02_20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_20)
            Me.columnSST02_21 = New Global.System.Data.DataColumn("SST02_21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_21)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnDeclarantName = New Global.System.Data.DataColumn("DeclarantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarantName)
            Me.columnDeclarantIdentityNumber = New Global.System.Data.DataColumn("DeclarantIdentityNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarantIdentityNumber)
            Me.columnDeclarantDesignation = New Global.System.Data.DataColumn("DeclarantDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarantDesignation)
            Me.columnDeclarantPhoneNo = New Global.System.Data.DataColumn("DeclarantPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarantPhoneNo)
            Me.columnSST02_B1_08_TotalAmount = New Global.System.Data.DataColumn("SST02_B1_08_TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_B1_08_TotalAmount)
            Me.columnSST02_B1_09_TotalAmount = New Global.System.Data.DataColumn("SST02_B1_09_TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_B1_09_TotalAmount)
            Me.columnSST02_B1_10_TotalAmount = New Global.System.Data.DataColumn("SST02_B1_10_TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_B1_10_TotalAmount)
            Me.columnSST02_B1_TotalAmount = New Global.System.Data.DataColumn("SST02_B1_TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_B1_TotalAmount)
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
            Me.columnAcJournalEntryMID = New Global.System.Data.DataColumn("AcJournalEntryMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcJournalEntryMID)
            Me.columnAcSVTFillingProfileDesc = New Global.System.Data.DataColumn("AcSVTFillingProfileDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSVTFillingProfileDesc)
            Me.columnFillingDateFrom = New Global.System.Data.DataColumn("FillingDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingDateFrom)
            Me.columnFillingDateTo = New Global.System.Data.DataColumn("FillingDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingDateTo)
            Me.columnFillingStatus = New Global.System.Data.DataColumn("FillingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingStatus)
            Me.columnSST02_18c3 = New Global.System.Data.DataColumn("SST02_18c3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18c3)
            Me.columnSST02_13_b = New Global.System.Data.DataColumn("SST02_13_b", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_13_b)
            Me.columnSST02_13_c = New Global.System.Data.DataColumn("SST02_13_c", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_13_c)
            Me.columnSST02_13A = New Global.System.Data.DataColumn("SST02_13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_13A)
            Me.columnSST02_13 = New Global.System.Data.DataColumn("SST02_13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_13)
            Me.columnSST02_11d_SV8_TaxableAmount = New Global.System.Data.DataColumn("SST02_11d_SV8_TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11d_SV8_TaxableAmount)
            Me.columnSST02_11d_SV8_TaxAmount = New Global.System.Data.DataColumn("SST02_11d_SV8_TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_11d_SV8_TaxAmount)
            Me.columnSST02_13_d = New Global.System.Data.DataColumn("SST02_13_d", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_13_d)
            Me.columnSST02_18c1 = New Global.System.Data.DataColumn("SST02_18c1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18c1)
            Me.columnSST02_18c2 = New Global.System.Data.DataColumn("SST02_18c2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18c2)
            Me.columnSST02_18d = New Global.System.Data.DataColumn("SST02_18d", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18d)
            Me.columnSST02_18e = New Global.System.Data.DataColumn("SST02_18e", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_18e)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSVTFillingM", New Global.System.Data.DataColumn() {Me.columnAcSVTFillingMID}, true))
            Me.columnAcSVTFillingMID.AllowDBNull = false
            Me.columnAcSVTFillingMID.Unique = true
            Me.columnAcSVTFillingMID.Caption = "SVT Filing Number"
            Me.columnAcSVTFillingMID.MaxLength = 20
            Me.columnAcSVTFillingMDesc.AllowDBNull = false
            Me.columnAcSVTFillingMDesc.Caption = "Description"
            Me.columnAcSVTFillingMDesc.MaxLength = 100
            Me.columnAcSVTFillingProfileID.AllowDBNull = false
            Me.columnAcSVTFillingProfileID.Caption = "Profile ID"
            Me.columnAcSVTFillingProfileID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsSubmit.AllowDBNull = false
            Me.columnIsSubmit.Caption = "COPY of"
            Me.columnIsSubmit.MaxLength = 1
            Me.columnIsRevisedCopy.AllowDBNull = false
            Me.columnIsRevisedCopy.Caption = "Is Revised Copy"
            Me.columnIsRevisedCopy.MaxLength = 1
            Me.columnTaxSVTRegistrationNo.AllowDBNull = false
            Me.columnTaxSVTRegistrationNo.Caption = "Service Tax Registration Number"
            Me.columnTaxSVTRegistrationNo.MaxLength = 40
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.Caption = "Company Name"
            Me.columnCompanyName.MaxLength = 100
            Me.columnTaxableDateFrom.AllowDBNull = false
            Me.columnTaxableDateFrom.Caption = "Taxable Date From"
            Me.columnTaxableDateTo.AllowDBNull = false
            Me.columnTaxableDateTo.Caption = "Taxable Date To"
            Me.columnReturnAndPaymentDueDate.AllowDBNull = false
            Me.columnReturnAndPaymentDueDate.Caption = "Return And Payment Due Date"
            Me.columnSST02_11a_SL5_TaxableAmount.AllowDBNull = false
            Me.columnSST02_11a_SL5_TaxAmount.AllowDBNull = false
            Me.columnSST02_11b_SL10_TaxableAmount.AllowDBNull = false
            Me.columnSST02_11b_SL10_TaxAmount.AllowDBNull = false
            Me.columnSST02_11c_SV6_TaxableAmount.AllowDBNull = false
            Me.columnSST02_11c_SV6_TaxAmount.AllowDBNull = false
            Me.columnSST02_11e_SVT_Unit.AllowDBNull = false
            Me.columnSST02_11e_SVT_TaxAmount.AllowDBNull = false
            Me.columnSST02_12.AllowDBNull = false
            Me.columnSST02_14.AllowDBNull = false
            Me.columnSST02_15_PenaltyRate.AllowDBNull = false
            Me.columnSST02_15.AllowDBNull = false
            Me.columnSST02_16.AllowDBNull = false
            Me.columnSST02_17_PerLitre_Amount.AllowDBNull = false
            Me.columnSST02_17_PerLitre_TaxableAmount.AllowDBNull = false
            Me.columnSST02_17_PerLitre_TaxAmount.AllowDBNull = false
            Me.columnSST02_17_PerKG_Amount.AllowDBNull = false
            Me.columnSST02_17_PerKG_TaxableAmount.AllowDBNull = false
            Me.columnSST02_17_PerKG_TaxAmount.AllowDBNull = false
            Me.columnSST02_17_AdVolerum_Rate.AllowDBNull = false
            Me.columnSST02_17_AdVolerum_TaxableAmount.AllowDBNull = false
            Me.columnSST02_17_AdVolerum_TaxAmount.AllowDBNull = false
            Me.columnSST02_18a.AllowDBNull = false
            Me.columnSST02_18b_1.AllowDBNull = false
            Me.columnSST02_18b_2.AllowDBNull = false
            Me.columnSST02_18b_3_1.AllowDBNull = false
            Me.columnSST02_18b_3_2.AllowDBNull = false
            Me.columnSST02_18b_3_3.AllowDBNull = false
            Me.columnSST02_19.AllowDBNull = false
            Me.columnSST02_20.AllowDBNull = false
            Me.columnSST02_21.AllowDBNull = false
            Me.columnDeclarationDate.AllowDBNull = false
            Me.columnDeclarationDate.Caption = "Declaration Date"
            Me.columnDeclarantName.AllowDBNull = false
            Me.columnDeclarantName.Caption = "Declarant Name"
            Me.columnDeclarantName.MaxLength = 100
            Me.columnDeclarantIdentityNumber.AllowDBNull = false
            Me.columnDeclarantIdentityNumber.Caption = "Declarant Identity Number"
            Me.columnDeclarantIdentityNumber.MaxLength = 20
            Me.columnDeclarantDesignation.AllowDBNull = false
            Me.columnDeclarantDesignation.Caption = "Declarant Designation"
            Me.columnDeclarantDesignation.MaxLength = 50
            Me.columnDeclarantPhoneNo.AllowDBNull = false
            Me.columnDeclarantPhoneNo.Caption = "Declarant Phone No"
            Me.columnDeclarantPhoneNo.MaxLength = 20
            Me.columnSST02_B1_08_TotalAmount.AllowDBNull = false
            Me.columnSST02_B1_09_TotalAmount.AllowDBNull = false
            Me.columnSST02_B1_10_TotalAmount.AllowDBNull = false
            Me.columnSST02_B1_TotalAmount.AllowDBNull = false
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
            Me.columnAcJournalEntryMID.Caption = "Journal Entry ID"
            Me.columnAcJournalEntryMID.MaxLength = 20
            Me.columnAcSVTFillingProfileDesc.AllowDBNull = false
            Me.columnAcSVTFillingProfileDesc.Caption = "Profile Description"
            Me.columnAcSVTFillingProfileDesc.MaxLength = 100
            Me.columnFillingDateFrom.AllowDBNull = false
            Me.columnFillingDateFrom.Caption = "Filing Date From"
            Me.columnFillingDateTo.AllowDBNull = false
            Me.columnFillingDateTo.Caption = "Filing Date To"
            Me.columnFillingStatus.AllowDBNull = false
            Me.columnFillingStatus.Caption = "Filing Status"
            Me.columnFillingStatus.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSVTFillingMRow() As AcSVTFillingMRow
            Return CType(Me.NewRow,AcSVTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSVTFillingMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSVTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSVTFillingMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingMRowChanged(Me, New AcSVTFillingMRowChangeEvent(CType(e.Row,AcSVTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSVTFillingMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingMRowChanging(Me, New AcSVTFillingMRowChangeEvent(CType(e.Row,AcSVTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSVTFillingMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingMRowDeleted(Me, New AcSVTFillingMRowChangeEvent(CType(e.Row,AcSVTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSVTFillingMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSVTFillingMRowDeleting(Me, New AcSVTFillingMRowChangeEvent(CType(e.Row,AcSVTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSVTFillingMRow(ByVal row As AcSVTFillingMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Partial Public Class ims22490AcSLTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSLTFillingMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSLTFillingMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSLTFillingMDataTable = CType(MyBase.Clone,AcSLTFillingMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSLTFillingMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSLTFillingMID = MyBase.Columns("AcSLTFillingMID")
            Me.columnAcSLTFillingMDesc = MyBase.Columns("AcSLTFillingMDesc")
            Me.columnAcSLTFillingProfileID = MyBase.Columns("AcSLTFillingProfileID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsSubmit = MyBase.Columns("IsSubmit")
            Me.columnIsRevisedCopy = MyBase.Columns("IsRevisedCopy")
            Me.columnTaxSLTRegistrationNo = MyBase.Columns("TaxSLTRegistrationNo")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnTaxableDateFrom = MyBase.Columns("TaxableDateFrom")
            Me.columnTaxableDateTo = MyBase.Columns("TaxableDateTo")
            Me.columnReturnAndPaymentDueDate = MyBase.Columns("ReturnAndPaymentDueDate")
            Me.columnSST02_11a_SL5_TaxableAmount = MyBase.Columns("SST02_11a_SL5_TaxableAmount")
            Me.columnSST02_11a_SL5_TaxAmount = MyBase.Columns("SST02_11a_SL5_TaxAmount")
            Me.columnSST02_11b_SL10_TaxableAmount = MyBase.Columns("SST02_11b_SL10_TaxableAmount")
            Me.columnSST02_11b_SL10_TaxAmount = MyBase.Columns("SST02_11b_SL10_TaxAmount")
            Me.columnSST02_11c_SV6_TaxableAmount = MyBase.Columns("SST02_11c_SV6_TaxableAmount")
            Me.columnSST02_11c_SV6_TaxAmount = MyBase.Columns("SST02_11c_SV6_TaxAmount")
            Me.columnSST02_11e_SVT_Unit = MyBase.Columns("SST02_11e_SVT_Unit")
            Me.columnSST02_11e_SVT_TaxAmount = MyBase.Columns("SST02_11e_SVT_TaxAmount")
            Me.columnSST02_12 = MyBase.Columns("SST02_12")
            Me.columnSST02_13 = MyBase.Columns("SST02_13")
            Me.columnSST02_14 = MyBase.Columns("SST02_14")
            Me.columnSST02_15_PenaltyRate = MyBase.Columns("SST02_15_PenaltyRate")
            Me.columnSST02_15 = MyBase.Columns("SST02_15")
            Me.columnSST02_16 = MyBase.Columns("SST02_16")
            Me.columnSST02_17_PerLitre_Amount = MyBase.Columns("SST02_17_PerLitre_Amount")
            Me.columnSST02_17_PerLitre_TaxableAmount = MyBase.Columns("SST02_17_PerLitre_TaxableAmount")
            Me.columnSST02_17_PerLitre_TaxAmount = MyBase.Columns("SST02_17_PerLitre_TaxAmount")
            Me.columnSST02_17_PerKG_Amount = MyBase.Columns("SST02_17_PerKG_Amount")
            Me.columnSST02_17_PerKG_TaxableAmount = MyBase.Columns("SST02_17_PerKG_TaxableAmount")
            Me.columnSST02_17_PerKG_TaxAmount = MyBase.Columns("SST02_17_PerKG_TaxAmount")
            Me.columnSST02_17_AdVolerum_Rate = MyBase.Columns("SST02_17_AdVolerum_Rate")
            Me.columnSST02_17_AdVolerum_TaxableAmount = MyBase.Columns("SST02_17_AdVolerum_TaxableAmount")
            Me.columnSST02_17_AdVolerum_TaxAmount = MyBase.Columns("SST02_17_AdVolerum_TaxAmount")
            Me.columnSST02_18a = MyBase.Columns("SST02_18a")
            Me.columnSST02_18b_1 = MyBase.Columns("SST02_18b_1")
            Me.columnSST02_18b_2 = MyBase.Columns("SST02_18b_2")
            Me.columnSST02_18b_3_1 = MyBase.Columns("SST02_18b_3_1")
            Me.columnSST02_18b_3_2 = MyBase.Columns("SST02_18b_3_2")
            Me.columnSST02_18b_3_3 = MyBase.Columns("SST02_18b_3_3")
            Me.columnSST02_19 = MyBase.Columns("SST02_19")
            Me.columnSST02_20 = MyBase.Columns("SST02_20")
            Me.columnSST02_21 = MyBase.Columns("SST02_21")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnDeclarantName = MyBase.Columns("DeclarantName")
            Me.columnDeclarantIdentityNumber = MyBase.Columns("DeclarantIdentityNumber")
            Me.columnDeclarantDesignation = MyBase.Columns("DeclarantDesignation")
            Me.columnDeclarantPhoneNo = MyBase.Columns("DeclarantPhoneNo")
            Me.columnSST02_B1_08_TotalAmount = MyBase.Columns("SST02_B1_08_TotalAmount")
            Me.columnSST02_B1_09_TotalAmount = MyBase.Columns("SST02_B1_09_TotalAmount")
            Me.columnSST02_B1_10_TotalAmount = MyBase.Columns("SST02_B1_10_TotalAmount")
            Me.columnSST02_B1_TotalAmount = MyBase.Columns("SST02_B1_TotalAmount")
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
            Me.columnAcJournalEntryMID = MyBase.Columns("AcJournalEntryMID")
            Me.columnAcSLTFillingProfileDesc = MyBase.Columns("AcSLTFillingProfileDesc")
            Me.columnFillingDateFrom = MyBase.Columns("FillingDateFrom")
            Me.columnFillingDateTo = MyBase.Columns("FillingDateTo")
            Me.columnFillingStatus = MyBase.Columns("FillingStatus")
            Me.columnSST02_18c3 = MyBase.Columns("SST02_18c3")
            Me.columnSST02_13_b = MyBase.Columns("SST02_13_b")
            Me.columnSST02_13_c = MyBase.Columns("SST02_13_c")
            Me.columnSST02_13A = MyBase.Columns("SST02_13A")
            Me.columnSST02_11d_SV8_TaxableAmount = MyBase.Columns("SST02_11d_SV8_TaxableAmount")
            Me.columnSST02_11d_SV8_TaxAmount = MyBase.Columns("SST02_11d_SV8_TaxAmount")
            Me.columnSST02_13_d = MyBase.Columns("SST02_13_d")
            Me.columnSST02_18c1 = MyBase.Columns("SST02_18c1")
            Me.columnSST02_18c2 = MyBase.Columns("SST02_18c2")
            Me.columnSST02_18d = MyBase.Columns("SST02_18d")
            Me.columnSST02_18e = MyBase.Columns("SST02_18e")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSLTFillingMID = New Global.System.Data.DataColumn("AcSLTFillingMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSLTFillingMID)
            Me.columnAcSLTFillingMDesc = New Global.System.Data.DataColumn("AcSLTFillingMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSLTFillingMDesc)
            Me.columnAcSLTFillingProfileID = New Global.System.Data.DataColumn("AcSLTFillingProfileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSLTFillingProfileID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsSubmit = New Global.System.Data.DataColumn("IsSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSubmit)
            Me.columnIsRevisedCopy = New Global.System.Data.DataColumn("IsRevisedCopy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRevisedCopy)
            Me.columnTaxSLTRegistrationNo = New Global.System.Data.DataColumn("TaxSLTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSLTRegistrationNo)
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
            Me.columnSST02_13 = New Global.System.Data.DataColumn("SST02_13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSST02_13)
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
            Me.columnAcSLTFillingProfileDesc = New Global.System.Data.DataColumn("AcSLTFillingProfileDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSLTFillingProfileDesc)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSLTFillingM", New Global.System.Data.DataColumn() {Me.columnAcSLTFillingMID}, true))
            Me.columnAcSLTFillingMID.AllowDBNull = false
            Me.columnAcSLTFillingMID.Unique = true
            Me.columnAcSLTFillingMID.Caption = "SLT Filing Number"
            Me.columnAcSLTFillingMID.MaxLength = 20
            Me.columnAcSLTFillingMDesc.AllowDBNull = false
            Me.columnAcSLTFillingMDesc.Caption = "Description"
            Me.columnAcSLTFillingMDesc.MaxLength = 100
            Me.columnAcSLTFillingProfileID.AllowDBNull = false
            Me.columnAcSLTFillingProfileID.Caption = "Profile ID"
            Me.columnAcSLTFillingProfileID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsSubmit.AllowDBNull = false
            Me.columnIsSubmit.Caption = "COPY of"
            Me.columnIsSubmit.MaxLength = 1
            Me.columnIsRevisedCopy.AllowDBNull = false
            Me.columnIsRevisedCopy.Caption = "Is Revised Copy"
            Me.columnIsRevisedCopy.MaxLength = 1
            Me.columnTaxSLTRegistrationNo.AllowDBNull = false
            Me.columnTaxSLTRegistrationNo.Caption = "Sales Tax Registration Number"
            Me.columnTaxSLTRegistrationNo.MaxLength = 40
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.Caption = "Company Name"
            Me.columnCompanyName.MaxLength = 100
            Me.columnTaxableDateFrom.AllowDBNull = false
            Me.columnTaxableDateFrom.Caption = "Taxable Date From"
            Me.columnTaxableDateTo.AllowDBNull = false
            Me.columnTaxableDateTo.Caption = "Taxable Date To"
            Me.columnReturnAndPaymentDueDate.AllowDBNull = false
            Me.columnReturnAndPaymentDueDate.Caption = "Return And Payment Due Date"
            Me.columnDeclarationDate.Caption = "Declaration Date"
            Me.columnDeclarantName.Caption = "Declarant Name"
            Me.columnDeclarantName.MaxLength = 100
            Me.columnDeclarantIdentityNumber.Caption = "Declarant Identity Number"
            Me.columnDeclarantIdentityNumber.MaxLength = 20
            Me.columnDeclarantDesignation.Caption = "Declarant Designation"
            Me.columnDeclarantDesignation.MaxLength = 50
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
            Me.columnAcSLTFillingProfileDesc.AllowDBNull = false
            Me.columnAcSLTFillingProfileDesc.Caption = "Profile Description"
            Me.columnAcSLTFillingProfileDesc.MaxLength = 100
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
        Public Function NewAcSLTFillingMRow() As AcSLTFillingMRow
            Return CType(Me.NewRow,AcSLTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSLTFillingMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSLTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSLTFillingMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSLTFillingMRowChanged(Me, New AcSLTFillingMRowChangeEvent(CType(e.Row,AcSLTFillingMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

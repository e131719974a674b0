Partial Public Class ims22500AcSVTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSVTFillingMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSVTFillingMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSVTFillingMDataTable = CType(MyBase.Clone, AcSVTFillingMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSVTFillingMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSVTFillingMID = MyBase.Columns("AcSVTFillingMID")
            Me.columnAcSVTFillingMDesc = MyBase.Columns("AcSVTFillingMDesc")
            Me.columnAcSVTFillingProfileID = MyBase.Columns("AcSVTFillingProfileID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsSubmit = MyBase.Columns("IsSubmit")
            Me.columnIsRevisedCopy = MyBase.Columns("IsRevisedCopy")
            Me.columnTaxSVTRegistrationNo = MyBase.Columns("TaxSVTRegistrationNo")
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
            Me.columnAcSVTFillingProfileDesc = MyBase.Columns("AcSVTFillingProfileDesc")
            Me.columnFillingDateFrom = MyBase.Columns("FillingDateFrom")
            Me.columnFillingDateTo = MyBase.Columns("FillingDateTo")
            Me.columnFillingStatus = MyBase.Columns("FillingStatus")
            Me.columnSST02_18c3 = MyBase.Columns("SST02_18c3")
            Me.columnSST02_13_b = MyBase.Columns("SST02_13_b")
            Me.columnSST02_13_c = MyBase.Columns("SST02_13_c")
            Me.columnSST02_13A = MyBase.Columns("SST02_13A")
            Me.columnSST02_13 = MyBase.Columns("SST02_13")
            Me.columnSST02_11d_SV8_TaxableAmount = MyBase.Columns("SST02_11d_SV8_TaxableAmount")
            Me.columnSST02_11d_SV8_TaxAmount = MyBase.Columns("SST02_11d_SV8_TaxAmount")
            Me.columnSST02_13_d = MyBase.Columns("SST02_13_d")
            Me.columnSST02_18c1 = MyBase.Columns("SST02_18c1")
            Me.columnSST02_18c2 = MyBase.Columns("SST02_18c2")
            Me.columnSST02_18d = MyBase.Columns("SST02_18d")
            Me.columnSST02_18e = MyBase.Columns("SST02_18e")
        End Sub
        
    End Class
    
End Class

Partial Public Class ims31180PopAcBankReconMDM

    Partial Public Class Acvw_popAcBankReconMDataTable

    End Class

End Class

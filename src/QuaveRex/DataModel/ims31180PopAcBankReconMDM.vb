Imports SmartIMSClient.DataModel
Namespace Global.QuaveRex.DataModel
Partial Public Class ims31180PopAcBankReconMDM

    Partial Public Class Acvw_popAcBankReconMDataTable

    End Class

End Class
End Namespace

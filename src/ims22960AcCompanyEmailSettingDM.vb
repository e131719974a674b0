Partial Class ims22960AcCompanyEmailSettingDM

    Partial Public Class AcCompanyEmailSettingDataTable

    End Class


End Class

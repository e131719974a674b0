Partial Public Class ims22530AcTariffDM
    Partial Class AcTariffDataTable

    End Class

End Class

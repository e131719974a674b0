Partial Class ims23990AcLocationAreaDM

    Partial Public Class AcLocationAreaDataTable

    End Class

End Class

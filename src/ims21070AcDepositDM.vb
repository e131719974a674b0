Partial Class ims21070AcDepositDM

    Partial Public Class AcCSDDepositOpticalContactLensDataTable
    End Class

    Partial Public Class AcCSDDepositOpticalLensDataTable

    End Class

End Class

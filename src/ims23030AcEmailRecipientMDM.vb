Partial Class ims23030AcEmailRecipientMDM

    Partial Public Class AcEmailRecipientMDataTable
    End Class

    Partial Public Class AcEmailRecipientDDataTable

    End Class

    Partial Public Class AcEmailRecipientMRow
    End Class

    Partial Public Class AcEmailRecipientDRow

    End Class
End Class

Partial Class ims22830AcWMSBCSPRReceivableMDM
    Partial Public Class AcWMSBCSPRReceivableMDataTable
    End Class
End Class

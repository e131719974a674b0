Partial Public Class ims25060AcEInvoicePaymentModeDM
    Partial Class AcEInvoicePaymentModePaymentAsDataTable

    End Class

End Class

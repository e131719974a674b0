Option Strict Off
Option Explicit On

Partial Class ims30290PopAcPaymentDM
    Partial Public Class Acvw_popAcPaymentDataTable
    End Class

End Class

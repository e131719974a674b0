Partial Public Class ims20800AcSalesmanDM
End Class

Option Explicit On

Partial Class ims20943AcCashSalesFullTaxInvoiceDM

End Class

Partial Class ims32560PopAcEInvoiceStoreDM

End Class

Partial Class ims25250AcEInvoiceItemUnitTypeDM

End Class

Partial Class ims22440AcINCardPackageStockAsDM

End Class

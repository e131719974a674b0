Partial Class ims31090PopAcStockSupplierAsDM

    Partial Class Acvw_popAcStockSupplierAsDataTable

    End Class

End Class

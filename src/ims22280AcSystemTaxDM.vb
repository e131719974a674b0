Partial Class ims22280AcSystemTaxDM
    Partial Class AcSystemTaxDataTable

    End Class

End Class

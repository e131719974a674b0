Partial Class ims25730AcPOSOrderStatusDM
    Partial Class AcPOSOrderStatusDataTable

    End Class

End Class

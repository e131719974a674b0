Partial Class ims24620AcMRMeterTypeDM
    Partial Class AcMRMeterTypeDataTable

    End Class

End Class

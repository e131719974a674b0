Partial Class ims23550AcMIFARECardDM
    Partial Class AcMIFARECardDataTable

    End Class

    Partial Class AcMIFARECardRow

    End Class

End Class

Partial Class ims23870AcStockExtraGroup03DM

    Partial Class AcStockExtraGroup03DataTable

    End Class

End Class

Partial Public Class ims23930AcStockExtraGroup09DM

End Class

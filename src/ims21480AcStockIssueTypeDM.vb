Partial Class ims21480AcStockIssueTypeDM

End Class

Partial Class ims20470AcIMSNewsDM
End Class

Partial Class ims20440AcDiscountDM
End Class

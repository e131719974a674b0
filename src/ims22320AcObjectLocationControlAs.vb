Partial Public Class ims22320AcObjectLocationControlAsDM

Partial Class AcObjectLocationControlAsDataTable

End Class

End Class

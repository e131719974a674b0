Partial Class ims22010AcGSTFillingProfileDM
    Partial Public Class AcGSTFillingProfileDataTable

    End Class

End Class

Partial Class ims22720AcSQLAccProjectMDM

    Partial Public Class AcSQLAccProjectMDataTable

    End Class

    Partial Public Class AcSQLAccProjectTaskAsDataTable

    End Class

End Class

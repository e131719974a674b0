Partial Class ims21550AcPOSSysModuleButtonVisibilityTemplateMDM


    Partial Public Class AcPOSSysModuleButtonVisibilityTemplateMDataTable

    End Class

End Class

Partial Class ims20880AcCashCountTypeTemplateMDM
    Partial Class AcCashCountTypeTemplateDDataTable

    End Class

End Class

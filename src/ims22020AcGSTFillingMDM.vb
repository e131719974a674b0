Partial Class ims22020AcGSTFillingMDM

    Partial Class AcGSTFillingMDataTable

    End Class

End Class

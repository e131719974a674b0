Partial Class ims22480AcSVTFillingProfileDM
    Partial Class AcSVTFillingProfileDataTable

    End Class

End Class

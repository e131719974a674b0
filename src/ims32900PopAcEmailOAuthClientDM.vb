Partial Class ims32900PopAcEmailOAuthClientDM

    Partial Class Acvw_popAcEmailOAuthClientDataTable

    End Class

End Class

Partial Public Class ims25710AcEmailOAuthClientDM

End Class

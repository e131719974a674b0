Partial Class ims21840AcAccountTypeDM

End Class

Partial Class ims20550AcPOSMenuDM
End Class

Partial Class ims20070AcModuleHDM
End Class

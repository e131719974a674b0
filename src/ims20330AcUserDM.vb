Partial Class ims20330AcUserDM
End Class

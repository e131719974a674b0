Partial Public Class ims20960AcFileIntegrateMDM
End Class

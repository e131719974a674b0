Option Strict On
Option Explicit On

Partial Public Class ims22790AcShoppe2GoCategoryDM
End Class

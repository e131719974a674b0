Partial Class ims25820AcContraBusinessEntityMDM


    Partial Public Class AcContraBusinessEntityMDataTable
    End Class

End Class

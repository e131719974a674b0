Partial Class ims23960AcGalsaRoUpdateMDM
    Partial Public Class AcGalsaRoUpdateDRow

    End Class

End Class

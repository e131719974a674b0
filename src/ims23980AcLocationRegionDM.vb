Option Strict Off
Option Explicit On

Partial Class ims23980AcLocationRegionDM
    Partial Class AcLocationRegionDataTable

    End Class

End Class

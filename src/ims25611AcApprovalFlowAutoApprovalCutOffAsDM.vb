Option Strict Off
Option Explicit On
Partial Public Class ims25611AcApprovalFlowAutoApprovalCutOffAsDM
    Partial Class AcApprovalFlowAutoApprovalCutOffAsDataTable

    End Class

End Class

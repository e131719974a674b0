Partial Class ims24610AcNotice2GoApproverUserMultipleAsDM
    Partial Public Class AcNotice2GoStoreDataTable
    End Class

    Partial Public Class AcNotice2GoStoreUserApprovalDataTable
    End Class

End Class

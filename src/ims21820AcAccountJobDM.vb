Partial Class ims21820AcAccountJobDM
    Partial Class AcAccountJobDataTable

    End Class

End Class

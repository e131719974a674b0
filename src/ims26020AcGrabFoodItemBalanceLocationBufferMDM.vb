Partial Class ims26020AcGrabFoodItemBalanceLocationBufferMDM
    Partial Class AcGrabFoodItemBalanceLocationDataTable

    End Class

End Class

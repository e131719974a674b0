Partial Class ims25350AcGrabFoodItemDM

End Class

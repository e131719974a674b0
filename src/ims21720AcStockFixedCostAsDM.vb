Partial Class ims21720AcStockFixedCostAsDM

End Class

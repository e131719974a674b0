Imports SmartIMSClient.DataModel
Namespace Global.QuaveRex.DataModel
Partial Class ims31200PopAcSupPaymentPDCMDM
End Class
End Namespace

Imports SmartIMSClient.DataModel
Namespace Global.QuaveRex.DataModel
Partial Class ims25612AcApprovalFlowTierLevelDM

END Class
End Namespace

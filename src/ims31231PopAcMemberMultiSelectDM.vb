Option Strict Off
Option Explicit On

Partial Class ims31231PopAcMemberMultiSelectDM
End Class

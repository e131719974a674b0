Option Strict Off
Option Explicit On 


Partial Class ims24410AcNotice2GoUserActionNotificationSetupSubCompDM
End Class

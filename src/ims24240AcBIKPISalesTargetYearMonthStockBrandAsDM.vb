Option Strict Off
Option Explicit On

Partial Public Class ims24240AcBIKPISalesTargetYearMonthStockBrandAsDM
End Class

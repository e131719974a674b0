' Extends a partial typed dataset with a handler on one table's row-changing event, and the
' handler body does nothing.
Partial Class ims24210AcBIKPISalesTargetYearMonthSalesmanAsDM
    Partial Public Class AcBIKPISalesTargetYearMonthSalesmanAsDataTable
        ''' <summary>
        ''' The Handles clause subscribes this handler automatically, so no AddHandler call is
        ''' needed.
        ''' </summary>
        Private Sub AcBIKPISalesTargetYearMonthSalesmanAsDataTable_AcBIKPISalesTargetYearMonthSalesmanAsRowChanging(ByVal sender As System.Object, ByVal e As AcBIKPISalesTargetYearMonthSalesmanAsRowChangeEvent) Handles Me.AcBIKPISalesTargetYearMonthSalesmanAsRowChanging

        End Sub
    End Class
End Class

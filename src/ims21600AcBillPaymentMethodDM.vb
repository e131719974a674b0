' Adds a ColumnChanging handler to the nested data table that checks, by column name, whether the
' changing column is AccountNoPaymentColumn.
Partial Class ims21600AcBillPaymentMethodDM


    Partial Class AcBillPaymentMethodDataTable

        ''' <summary>
        ''' ColumnChanging fires before the proposed value is stored in the row.
        ''' </summary>
        Private Sub AcBillPaymentMethodDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.AccountNoPaymentColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class

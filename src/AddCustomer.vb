Public Class AddCustomer

    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.CustomersTableAdapter.Update(Me.ABSDataSet.Customers)
        MsgBox("Saved", MsgBoxStyle.OkOnly, "Saved")
        Me.Close()
    End Sub
End Class

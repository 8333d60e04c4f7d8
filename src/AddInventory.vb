Public Class AddInventory

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited so Update below writes it; otherwise the new item is not
        ' saved.
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)
        MsgBox("Saved", MsgBoxStyle.OkOnly, "Saved")
        Me.Close()
    End Sub

    Private Sub AddInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.ABSDataSet.Inventory)
    End Sub
End Class

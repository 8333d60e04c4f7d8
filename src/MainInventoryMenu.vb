''' <summary>
''' Fills the Inventory table on load and writes edited rows back through the table adapter on save.
''' </summary>
Public Class MainInventoryMenu

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Commits the pending row edit so Update sees it.
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)

    End Sub

    Private Sub MainInventoryMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.ABSDataSet.Inventory)

    End Sub
End Class

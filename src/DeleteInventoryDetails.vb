Public Class DeleteInventoryDetails

  Friend Sub LoadItem(ByVal ItemID As String)

    ' CInt throws unless ItemID is numeric text.
    InventoryTableAdapter.FillByItemID(Me.ABSDataSet.Inventory, CInt(ItemID))

  End Sub

  Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.Validate()
    InventoryBindingSource.EndEdit()
    InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)

  End Sub

  Private Sub DeleteInventoryDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Try
      Dim row As System.Data.DataRow

      ' With no current row this throws, and the Catch says why.
      row = DirectCast(Me.InventoryBindingSource.Current, System.Data.DataRowView).Row ' get selected row

      InventoryBindingSource.EndEdit()

      ' Delete the row.  The original values are retained.
      row.Delete()

      ' Saves only this row; other pending changes in the table stay unsaved.
      InventoryTableAdapter.Update(row)

      MsgBox("Deleted", , "Deleted")
      Me.Close()

    Catch ex As Exception
      ' The delete failed: say why, and the item is no longer marked deleted.
      MsgBox(ex.Message)
      Me.ABSDataSet.Inventory.RejectChanges()
    End Try
  End Sub

End Class

Public Class DeleteInventory
#Region "Declarations"
#End Region
    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)

    End Sub

    Private Sub DeleteInventory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InventoryTableAdapter.Fill(Me.ABSDataSet.Inventory)
    End Sub

    Private Sub FillByitemnumbersearchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByitemnumbersearchToolStripButton.Click
        Try
            ' ClearBeforeFill is True, so the search replaces the grid's rows instead of adding to
            ' them; errors are shown as a message and the form stays open.
            Me.InventoryTableAdapter.FillByitemnumbersearch(Me.ABSDataSet.Inventory, Me.SearchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub InventoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventoryDataGridView.CellContentClick
        ' Defining/declaring all local variables and objects needed
        Dim row_being_read As ABSDataSet.InventoryRow
        ' Takes the clicked row; a click on a column header or on the new row picks no item.
        If e.RowIndex < 0 OrElse InventoryDataGridView.Rows(e.RowIndex).IsNewRow Then Return
        Dim view_row As DataRowView = InventoryDataGridView.Rows(e.RowIndex).DataBoundItem
        row_being_read = view_row.Row
        Dim delete_inventory_box As New DeleteInventoryDetails

        'Opening the selected item in the delete details window
        delete_inventory_box.LoadItem(row_being_read.ItemID)
        delete_inventory_box.Show()
        ' Show returns at once, so this form closes while the details window stays open.
        Me.Close()
    End Sub
End Class

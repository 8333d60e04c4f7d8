''' <summary>
''' Lists inventory rows from the dataset, lets the user narrow them with a search query, saves grid
''' edits back to the database, and opens a details form for a clicked item. Loading fills the
''' Inventory table, and searching refills it through the adapter's query. Clicking a data row
''' passes its ItemID to EditInventoryDetails, then closes this form.
''' </summary>
Public Class EditInventoryItem
    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit the pending cell and row edit to the table first, so Update
        ' also writes the row still being edited.
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)

    End Sub

    Private Sub EditInventoryItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.ABSDataSet.Inventory)

    End Sub

    Private Sub FillByitemnumbersearchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByitemnumbersearchToolStripButton.Click

        Try
            ' Any exception, such as a database or parameter error, is shown as a message instead
            ' of being thrown.
            Me.InventoryTableAdapter.FillByitemnumbersearch(Me.ABSDataSet.Inventory, Me.SearchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub InventoryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventoryDataGridView.CellContentClick
        ' Takes the clicked row; a click on a column header or on the new row picks no item.
        If e.RowIndex < 0 OrElse InventoryDataGridView.Rows(e.RowIndex).IsNewRow Then Return
        Dim CurrentItemView As Data.DataRowView = InventoryDataGridView.Rows(e.RowIndex).DataBoundItem
        ' The grid is bound to a DataTable, so each bound item is a DataRowView wrapping the typed
        ' row.
        Dim CurrentItem As ABSDataSet.InventoryRow = CurrentItemView.Row
        Dim SelectedRecord As EditInventoryDetails = New EditInventoryDetails
        ' The item is loaded before the details form is shown.
        SelectedRecord.LoadItem(CurrentItem.ItemID)
        SelectedRecord.Show()
        Me.Close()
    End Sub
End Class

''' <summary>
''' Lists the invoices in a grid, loaded from the Invoices table when the form opens. Clicking a
''' row's cell content opens EditInvoiceDetails for that invoice and closes this list. The save
''' handler writes grid edits back through the table adapter.
''' </summary>
Public Class EditInvoice

    Private Sub InvoicesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the grid's pending cell edit and EndEdit pushes it into the dataset
        ' row, so Update sees every change.
        Me.Validate()
        Me.InvoicesBindingSource.EndEdit()

        Me.InvoicesTableAdapter.Update(Me.ABSDataSet.Invoices)

    End Sub

    Private Sub EditInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Constraints are turned off before filling only the Invoices table, so its rows load
        ' without the dataset's constraints being checked.
        Me.ABSDataSet.EnforceConstraints = False
        Me.InvoicesTableAdapter.Fill(Me.ABSDataSet.Invoices)

    End Sub

    Private Sub InvoicesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellContentClick
        ' Takes the clicked row; a click on a column header or on the new row picks no invoice.
        If e.RowIndex < 0 OrElse InvoicesDataGridView.Rows(e.RowIndex).IsNewRow Then Return
        ' The grid row maps back to its typed InvoicesRow through the bound DataRowView.
        Dim Selected As DataRowView = CType(InvoicesDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView)
        Dim SelectedInvoice As ABSDataSet.InvoicesRow = CType(Selected.Row, ABSDataSet.InvoicesRow)

        Dim EditInvoiceDetailsObject As New EditInvoiceDetails
        ' The invoice ID is passed to LoadInvoice as a string.
        EditInvoiceDetailsObject.LoadInvoice(CStr(SelectedInvoice.InvoiceID))
        EditInvoiceDetailsObject.Show()
        Me.Close()

    End Sub
End Class

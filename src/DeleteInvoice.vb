''' <summary>
''' Lists every invoice in a grid and, when a cell in an invoice row is clicked, opens a new
''' DeleteInvoiceDetails window loaded with that invoice's ID.
''' </summary>
Public Class DeleteInvoice

  Private Sub DeleteInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Turning off constraint checks means Fill cannot throw a ConstraintException over the rows it
    ' loads.
    Me.ABSDataSet.EnforceConstraints = False
    Me.InvoicesTableAdapter.Fill(Me.ABSDataSet.Invoices)

  End Sub

  Private Sub InvoicesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellContentClick

    ' Takes the clicked row; a click on a column header or on the new row picks no invoice.
    If e.RowIndex < 0 OrElse InvoicesDataGridView.Rows(e.RowIndex).IsNewRow Then Return
    Dim CurrentRowView As DataRowView = InvoicesDataGridView.Rows(e.RowIndex).DataBoundItem
    Dim CurrentRow As ABSDataSet.InvoicesRow = CurrentRowView.Row

    Dim DeleteInvoiceDetails As DeleteInvoiceDetails
    ' Each click creates a separate window, so several can be open at once.
    DeleteInvoiceDetails = New DeleteInvoiceDetails
    DeleteInvoiceDetails.LoadInvoice(CStr(CurrentRow.InvoiceID))
    DeleteInvoiceDetails.Show()
  End Sub
End Class

Public Class DeleteInvoice

  Private Sub DeleteInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Turned off so filling Invoices alone raises no constraint errors.
    Me.ABSDataSet.EnforceConstraints = False
    Me.InvoicesTableAdapter.Fill(Me.ABSDataSet.Invoices)

  End Sub

  Private Sub InvoicesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicesDataGridView.CellContentClick

    ' Takes the binding source's current row, not e.RowIndex, and fails when the grid is empty.
    Dim CurrentRowView As DataRowView = Me.InvoicesBindingSource.Current
    Dim CurrentRow As ABSDataSet.InvoicesRow = CurrentRowView.Row

    Dim DeleteInvoiceDetails As DeleteInvoiceDetails
    DeleteInvoiceDetails = New DeleteInvoiceDetails
    DeleteInvoiceDetails.LoadOrders(CStr(CurrentRow.InvoiceID))
    DeleteInvoiceDetails.Show()
  End Sub
End Class

Public Class MainCustomerMenu

    Private Sub MainCustomerMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.ABSDataSet.Customers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Selected As DataRowView = CType(CustomersBindingSource.Current, DataRowView)
        Dim SelectedCustomer As ABSDataSet.CustomersRow = CType(Selected.Row, ABSDataSet.CustomersRow)

        ' A new invoice for the selected customer, dated today with zero totals; Update reads
        ' the InvoiceID the database gives it back into the row.
        Dim newRow As ABSDataSet.InvoicesRow = Me.ABSDataSet.Invoices.AddInvoicesRow(SelectedCustomer, Today, 0, 0, 0)
        Me.InvoicesTableAdapter.Update(Me.ABSDataSet.Invoices)

        Dim details As New EditInvoiceDetails
        details.LoadInvoice(CStr(newRow.InvoiceID))
        details.Show()

    End Sub
End Class

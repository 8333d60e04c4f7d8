''' <summary>
''' Shows the customers and, on Button1, deletes the current one from the database at once, putting
''' the row back when the database refuses.
''' </summary>
Public Class DeleteCustomer

    Private Sub DeleteCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.ABSDataSet.Customers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim row As System.Data.DataRow = DirectCast(Me.CustomersBindingSource.Current, System.Data.DataRowView).Row

        Me.CustomersBindingSource.EndEdit()
        ' Delete only marks the row; Update(row) then sends just this row's DELETE, keyed on its
        ' original CustomerID.
        row.Delete()

        Try
            Me.CustomersTableAdapter.Update(row)
            MsgBox("Deleted", , "Deleted")
            Me.Close()
        Catch ex As System.Data.SqlClient.SqlException
            ' The database refuses to delete a customer that still has invoices; the row comes back.
            MsgBox(ex.Message)
            row.RejectChanges()
        End Try
    End Sub
End Class

Public Class InvoiceList

    Private Sub InvoiceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Constraints are off so Invoices can be filled without the Customers table.
        Me.ABSDataSet.EnforceConstraints = False
        Me.InvoicesTableAdapter.Fill(Me.ABSDataSet.Invoices)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        EnterPayment.Show()
    End Sub
End Class

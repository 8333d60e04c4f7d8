''' <summary>
''' Loads every customer for editing and, on Button1, ends the current edit and writes all pending
''' changes to the Customers table before closing.
''' </summary>
Public Class EditCustomer

    Private Sub EditCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.ABSDataSet.Customers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.CustomersTableAdapter.Update(Me.ABSDataSet.Customers)
        MsgBox("Saved", MsgBoxStyle.OkOnly, "Saved")
        Me.Close()
    End Sub
End Class

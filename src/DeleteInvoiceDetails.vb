' Loads one invoice by ID and deletes it on Button1, writing only that row's delete back through
' the table adapter. LoadInvoice must run first so the binding source has a current invoice.
Imports AdvancedBusinessSolution.ABSDataSet
Public Class DeleteInvoiceDetails


    Friend Sub LoadInvoice(ByVal InvoiceID As String)
        ' Turning off constraint checks lets a single invoice be filled while every invoice line
        ' is loaded.
        ABSDataSet.EnforceConstraints = False
        ' CInt throws for a non-numeric ID.
        InvoicesTableAdapter.FillByInvoiceID(Me.ABSDataSet.Invoices, CInt(InvoiceID))
    End Sub

    Private Sub InvoicesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InvoicesBindingSource.EndEdit()
        Me.InvoicesTableAdapter.Update(Me.ABSDataSet.Invoices)

    End Sub


    Private Sub DeleteInvoiceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' With no invoice loaded, Current is Nothing and reading Row throws, which the Catch
            ' reports.
            Dim selectedRow As System.Data.DataRow = CType(InvoicesBindingSource.Current, DataRowView).Row
            InvoicesBindingSource.EndEdit()
            selectedRow.Delete()
            ' Passing the single row sends only its DELETE, not other pending dataset changes.
            InvoicesTableAdapter.Update(selectedRow)
            MsgBox("Deleted", MsgBoxStyle.OkOnly, "Deleted")
            Me.Close()
        Catch ex As Exception
            ' The delete failed: say why, and the invoice and its lines are no longer marked deleted and show again.
            MsgBox(ex.Message)
            Me.ABSDataSet.RejectChanges()
            InvoicesBindingSource.ResetBindings(False)
        End Try
    End Sub
End Class

''' <summary>
''' Fills five aging billing tables and the invoice details into ABSDataSet, runs the spBilling
''' stored procedure, then refills every table so the form shows the rows the procedure wrote; the
''' save button writes back only the BillingCurrent table.
''' </summary>
Public Class MonthlyBilling

    Private Sub MonthlyBilling_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turned off so that filling related tables one at a time, in any order, cannot throw on
        ' rows whose parent or key rows are not loaded yet.
        Me.ABSDataSet.EnforceConstraints = False
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
        Me.Billing120TableAdapter.Fill(Me.ABSDataSet.Billing120)
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
        Me.Billing90TableAdapter.Fill(Me.ABSDataSet.Billing90)
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
        Me.Billing60TableAdapter.Fill(Me.ABSDataSet.Billing60)
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
        Me.Billing30TableAdapter.Fill(Me.ABSDataSet.Billing30)
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
        Me.BillingCurrentTableAdapter.Fill(Me.ABSDataSet.BillingCurrent)
        Me.BillingCurrentTableAdapter.Fill(Me.ABSDataSet.BillingCurrent)

        'Runs the spBilling procedure, which populates the monthly billing tables if new billings have occurred.
        Using conn As New System.Data.SqlClient.SqlConnection(My.Settings.ABSConnectionString)
            conn.Open()
            Dim cmd As New System.Data.SqlClient.SqlCommand("spBilling", conn)
            ' If the procedure fails, the exception leaves Load, and the Using block still closes
            ' the connection.
            cmd.ExecuteNonQuery()
            conn.Close()
        End Using

        ' The tables are refilled here because the earlier fills hold data from before the
        ' procedure ran.
        Me.BillingCurrentTableAdapter.Fill(Me.ABSDataSet.BillingCurrent)
        Me.Billing30TableAdapter.Fill(Me.ABSDataSet.Billing30)
        Me.Billing60TableAdapter.Fill(Me.ABSDataSet.Billing60)
        Me.Billing90TableAdapter.Fill(Me.ABSDataSet.Billing90)
        Me.Billing120TableAdapter.Fill(Me.ABSDataSet.Billing120)
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
    End Sub

    Private Sub BillingCurrentBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillingCurrentBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate does nothing under Mono and a toolbar button takes no focus, so the box still
        ' being typed in writes its value here.
        Me.ActiveControl.DataBindings.Cast(Of Binding)().ToList().ForEach(Sub(typed) typed.WriteValue())
        ' Commits the pending row edit into the DataTable so that Update sees the row as modified.
        Me.BillingCurrentBindingSource.EndEdit()
        ' Only BillingCurrent is saved; changes to the other tables stay in the dataset.
        Me.BillingCurrentTableAdapter.Update(Me.ABSDataSet.BillingCurrent)

    End Sub
End Class

Public Class EditInvoiceDetails
    Friend Sub LoadInvoice(ByVal InvoiceID As String)
        Me.ABSDataSet.EnforceConstraints = False
        ' CInt throws unless InvoiceID is numeric.
        Me.InvoicesTableAdapter.FillByInvoiceID(Me.ABSDataSet.Invoices, CInt(InvoiceID))
    End Sub

    Private Sub EditInvoiceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvoiceDetailsTableAdapter.Fill(Me.ABSDataSet.InvoiceDetails)
    End Sub

    ' Works around Mono's DataGridView, whose own adding through the new row commits the empty
    ' row at once and shows rows twice. Under Mono, entering the new row adds an empty line of
    ' this invoice to the table and moves onto it, with AllowNew quietly off until then so the
    ' grid adds nothing itself.
    Private Sub InvoiceDetailsDataGridView_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoiceDetailsDataGridView.RowEnter
        If Type.GetType("Mono.Runtime") Is Nothing OrElse Not InvoiceDetailsDataGridView.Rows(e.RowIndex).IsNewRow Then Return
        Dim line As ABSDataSet.InvoiceDetailsRow = Me.ABSDataSet.InvoiceDetails.NewInvoiceDetailsRow()
        line.InvoicesRow = CType(CType(InvoicesBindingSource.Current, DataRowView).Row, ABSDataSet.InvoicesRow)
        Me.ABSDataSet.InvoiceDetails.AddInvoiceDetailsRow(line)
        InvoiceDetailsBindingSource.RaiseListChangedEvents = False
        InvoiceDetailsBindingSource.AllowNew = False
        InvoiceDetailsBindingSource.RaiseListChangedEvents = True
        InvoiceDetailsDataGridView.CurrentCell = InvoiceDetailsDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        BeginInvoke(New MethodInvoker(AddressOf InvoiceDetailsBindingSource.ResetAllowNew))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Select Case TaxExemptCheck.CheckState
            Case CheckState.Checked
                InvoiceTotalTextBox.Text() = Me.ABSDataSet.InvoiceDetails.Compute("Sum(LineTotal)", "InvoiceID = " & InvoiceIDTextBox.Text)
                SubTotalTextBox.Text = InvoiceTotalTextBox.Text
                TaxTextBox.Text = "0"
            Case CheckState.Unchecked
                Dim TotalWithTax, SubTotal, Tax As Decimal
                ' Only this invoice's lines are summed; Load fills every invoice's lines.
                SubTotal = Me.ABSDataSet.InvoiceDetails.Compute("Sum(LineTotal)", "InvoiceID = " & InvoiceIDTextBox.Text)
                ' For a 100.00 subtotal, tax is 6.00 and the total 106.00.
                Tax = CDec(SubTotal * 0.06)
                TotalWithTax = SubTotal + Tax

                SubTotalTextBox.Text = SubTotal.ToString
                TaxTextBox.Text = Tax.ToString
                InvoiceTotalTextBox.Text = TotalWithTax.ToString
            Case CheckState.Indeterminate
        End Select
        ' The totals go from the text boxes into the invoice row, which EndEdit does not do under Mono.
        For Each total As TextBox In New TextBox() {SubTotalTextBox, TaxTextBox, InvoiceTotalTextBox}
            total.DataBindings("Text").WriteValue()
        Next

        Me.Validate()
        ' EndEdit commits pending edits; Update would skip them otherwise.
        InvoicesBindingSource.EndEdit()
        InvoiceDetailsBindingSource.EndEdit()
        ' Empty lines left from entering the new row under Mono are not written; AcceptChanges
        ' rather than Delete, as removing a row would move the grid into its new row again.
        For Each emptyLine As DataRow In Me.ABSDataSet.InvoiceDetails.Select("ItemID IS NULL AND ItemNumber IS NULL AND Description IS NULL AND Units IS NULL AND Qty IS NULL AND Price IS NULL")
            emptyLine.AcceptChanges()
        Next
        ' Invoices are written before their detail rows so parent rows exist first.
        Me.InvoicesTableAdapter.Update(Me.ABSDataSet.Invoices)
        Me.InvoiceDetailsTableAdapter.Update(Me.ABSDataSet.InvoiceDetails)
        Me.ABSDataSet.InvoiceDetails.AcceptChanges()
        Me.ABSDataSet.Invoices.AcceptChanges()
        MsgBox("Saved", vbOKOnly, "Saved")
        Close()
    End Sub
End Class

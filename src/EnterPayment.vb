Public Class EnterPayment

    Private Sub PaymentsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentsBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the pending text box edits to the row, or Update would miss
        ' them.
        Me.Validate()
        ' Validate does nothing under Mono and a toolbar button takes no focus, so the box still
        ' being typed in writes its value here.
        Me.ActiveControl.DataBindings.Cast(Of Binding)().ToList().ForEach(Sub(typed) typed.WriteValue())
        Me.PaymentsBindingSource.EndEdit()
        Me.PaymentsTableAdapter.Update(Me.ABSDataSet.Payments)
        MsgBox("Saved", , "Saved")
        Me.Close()
    End Sub

    Private Sub EnterPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

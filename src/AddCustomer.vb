Public Class AddCustomer

    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate does nothing under Mono and a toolbar button takes no focus, so the box still
        ' being typed in writes its value here.
        Me.ActiveControl.DataBindings.Cast(Of Binding)().ToList().ForEach(Sub(typed) typed.WriteValue())
        Me.CustomersBindingSource.EndEdit()
        Me.CustomersTableAdapter.Update(Me.ABSDataSet.Customers)
        MsgBox("Saved", MsgBoxStyle.OkOnly, "Saved")
        Me.Close()
    End Sub

    ' Mono's BindingSource.AddNew stays on the current row; move to the new one so the text boxes
    ' fill it instead of the first customer.
    Private Sub CustomersBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CustomersBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.CustomersBindingSource(e.NewIndex), DataRowView).IsNew Then
            Me.CustomersBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub AddCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.ABSDataSet.Customers)
    End Sub
End Class

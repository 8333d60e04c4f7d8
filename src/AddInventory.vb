Public Class AddInventory

    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate does nothing under Mono and a toolbar button takes no focus, so the box still
        ' being typed in writes its value here.
        Me.ActiveControl.DataBindings.Cast(Of Binding)().ToList().ForEach(Sub(typed) typed.WriteValue())
        ' Commits the row being edited so Update below writes it; otherwise the new item is not
        ' saved.
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)
        MsgBox("Saved", MsgBoxStyle.OkOnly, "Saved")
        Me.Close()
    End Sub

    ' Mono's BindingSource.AddNew stays on the current row; move to the new one so the text boxes
    ' fill it instead of the first item.
    Private Sub InventoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InventoryBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.InventoryBindingSource(e.NewIndex), DataRowView).IsNew Then
            Me.InventoryBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub AddInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.ABSDataSet.Inventory)
    End Sub
End Class

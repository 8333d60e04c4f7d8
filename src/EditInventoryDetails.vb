Public Class EditInventoryDetails
    'Load Inventory Item Details and bind them to the form controls
    Friend Sub LoadItem(ByVal ItemID As String)
        Me.ABSDataSet.EnforceConstraints = False
        ' CInt throws if ItemID is not numeric.
        Me.InventoryTableAdapter.FillByItemID(Me.ABSDataSet.Inventory, CInt(ItemID))
    End Sub

    'Save the modified Item Details
    Private Sub InventoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.InventoryTableAdapter.Update(Me.ABSDataSet.Inventory)

    End Sub

    'The item that LoadItem loaded stays when the Form Loads
    Private Sub EditInventoryDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    'Update Button "Save Changes"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Current is Nothing when no row is loaded.
        Dim Drv As DataRowView = Me.InventoryBindingSource.Current
        Dim Drw As DataRow = Drv.Row
        ' Commit pending edits first so RowState reflects what the user typed.
        Me.InventoryBindingSource.EndEdit()
        Dim rowState As DataRowState = Drw.RowState
        'check if row was added or updated
        If rowState = DataRowState.Added OrElse rowState = DataRowState.Modified Then
            InventoryTableAdapter.Update(Drw)
        End If
        MsgBox("Saved", , "Saved")
        Me.Close()
    End Sub
End Class
